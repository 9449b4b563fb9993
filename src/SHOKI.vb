' Global state shared by the forms: name strings, a 51-by-7 string table A, a 301-entry string
' array fl, and Short counters and flags such as FF, MSU and PHVD.
Option Explicit On
Module SHOKI
    Public KENNAME As String 'クイズ
    Public PFLNAME As String
    Public HJNAME As String
    Public JNAME As String
    Public PTNAME As String
    Public BNNAME As String
    Public MBN As String, SVNAME As String 'プリンターに送る
    Public A(50, 6) As String
    Public fl(300) As String
    Public AX As Short, AY As Short, DX As Short, DY As Short, GENX As Short, GENY As Short
    Public SKR As Short, FF As Short, KENSU As Short, MSU As Short, PH As Short, CHG As Short, PMT As Short, FLSU As Short, FN As Short, JF As Short, PHVD As Short 'ビデオ
    Public VDOSA As Short '回数用変数
End Module
