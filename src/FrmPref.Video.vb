' Double-clicking image3 first closes the open file when PHVD is 1, then switches the form to
' another control layout, but only while Command1 is hidden. When FF is 0 it also resets SKR and
' CHG, sizes and places Image1 from GENX and GENY, shows the MSU marub/mesb pairs, hides editing
' and playback buttons, and shows Command4 and nextp. The captions come from the JNAME and KENNAME
' globals in SHOKI.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class FrmPref
    Inherits System.Windows.Forms.Form

    Private Sub image3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles image3.DoubleClick
        Dim j As Short
        ' PFLNAME is wrapped in quotes so a path with spaces stays one argument. PHVD is cleared
        ' next, so a second double-click sends no close.
        If PHVD = 1 Then SendString("close """ & PFLNAME & """")
        PHVD = 0
        If Command1.Visible = False Then
            List1.Visible = False
            Image2.Visible = False
            image3.Visible = False
            HScroll1.Visible = False
            VScroll4.Visible = False
            ENDD.Visible = True
            mback.Visible = False
            glist.Visible = True '//////////////////////////////////////////////////////////////クイズ追加
            If FF = 0 Then
                SKR = 10
                CHG = 0
                Image1.SizeMode = PictureBoxSizeMode.StretchImage
                Image1.Width = GENX
                Image1.Height = GENY
                VScroll4.Visible = False
                HScroll1.Visible = False
                Image1.Left = 0
                Image1.Top = 24
                ' Centers a narrow image, e.g. Width 800 and image width 600 give Left (800-600)\2
                ' = 100.
                If Image1.Width < 720 Then Image1.Left = (Width - Image1.Width) \ 2
                ' A short image is centered in 580, e.g. height 400 gives Top 90; otherwise Top
                ' stays 24.
                If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
                Image1.Visible = False
                maph.Visible = False
                pfail.Visible = True
                ' The arrays are used from index 1; an MSU below 1 shows none.
                For j = 1 To MSU
                    marub(j).Visible = True
                    mesb(j).Visible = True
                Next j
                Text1.Visible = False
                Command1.Visible = False
                kaku.Visible = False
                syuku.Visible = False
                moto.Visible = False
                mkaku.Visible = False
                mback.Visible = False
                pgo.Visible = False
                pback.Visible = False
                vgo.Visible = False
                vstop.Visible = False
                vpause.Visible = False

                Command4.Visible = True  '/////////////////クイズモード追加

                nextp.Visible = True

                cmt.Text = JNAME
                Me.Text = KENNAME

                ' Brings glist in front of the controls just shown so they do not cover it.
                glist.BringToFront()  '///クイズの文字を表に持ってくる////////////////////////////

            End If
        End If
    End Sub
End Class
