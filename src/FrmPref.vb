Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Class FrmPref
	Inherits System.Windows.Forms.Form

	Public WithEvents VScroll4 As System.Windows.Forms.VScrollBar
	Public WithEvents HScroll1 As System.Windows.Forms.HScrollBar
	Public WithEvents syuku As System.Windows.Forms.Button
	Public WithEvents mkaku As System.Windows.Forms.Button
	Public WithEvents moto As System.Windows.Forms.Button
	Public WithEvents image3 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Sends one MCI command through mciSendString with a return buffer length of 0, so any text
    ''' reply is dropped; the result is the MCI error code, which is zero on success.
    ''' </summary>
    Public Function SendString(ByVal cmdString As String) As Long
        Dim ret As Long
        Dim retStr As String

        retStr = ""
        ret = mciSendString(cmdString, retStr, 0, 0)
        SendString = ret
    End Function

    ''' <summary>
    ''' Finishes the pending edit and saves. FF = 1 stores AX, AY as point CHG's position and FF = 2
    ''' stores Text1 as its description; then every row is written back and the list, markers and
    ''' title are rebuilt. FF, DX and DY are cleared last so the next edit starts fresh.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' 終了
        pfail.Enabled = True
        ENDD.Enabled = True
        nextp.Enabled = True
        glist.Enabled = True
        glist.Items.Clear()
        glist.Text = "画像リスト"

        Dim I As Short
        If FF = 1 Then
            Refresh()
            A(CHG, 1) = CStr(AX)
            A(CHG, 2) = CStr(AY)
            MARKSET()
            cmt.Text = KENNAME

        Else
            If FF = 2 Then

                MBN = Text1.Text
                A(CHG, 6) = Text1.Text
                maph.Enabled = True

                kaku.ForeColor = System.Drawing.Color.Black
                syuku.ForeColor = System.Drawing.Color.Black
                moto.ForeColor = System.Drawing.Color.Silver
                mkaku.ForeColor = System.Drawing.Color.Black
            End If
        End If

        If FF <> 2 Then Command4.Visible = True

        ' Row 0 is rewritten as the header before every save, so the file keeps its header
        ' whatever row 0 held.
        A(0, 1) = "地点Ｘ座標"
        A(0, 2) = "地点Ｙ座標"
        A(0, 3) = "マーク種類"
        A(0, 4) = "地点名"
        A(0, 5) = "ファイル名"
        A(0, 6) = "説明文"

        ' The file is overwritten: each row is five fields each followed by a comma, then the
        ' sixth ending the line, which is the layout FrmPref_Load reads back six fields at a time.
        FileOpen(1, CurDir() & "\predata\" & KENNAME & "\kdata.csv", OpenMode.Output)
        For I = 0 To MSU
            Print(1, A(I, 1) & ",")
            Print(1, A(I, 2) & ",")
            Print(1, A(I, 3) & ",")
            Print(1, A(I, 4) & ",")
            Print(1, A(I, 5) & ",")
            PrintLine(1, A(I, 6))
            glist.Items.Add(A(I, 4))

        Next
        FileClose(1)

        MARKSHOW()


        Command1.Visible = False

        nmchg.Visible = False

        Me.Text = KENNAME & " > " & A(CHG, 4)
        FF = 0
        DX = 0
        DY = 0

    End Sub

    ''' <summary>
    ''' Lays out point CHG: its marker at (AX, AY) and its caption BNNAME beside it.
    ''' </summary>
    Private Sub MARKSET()
        Dim J As Short
        ' AutoSize measures the caption's text width; it is then turned off so that width is kept
        ' while the height is fixed at 13.
        mesb(CHG).AutoSize = True
        mesb(CHG).Text = BNNAME
        J = mesb(CHG).Width
        mesb(CHG).AutoSize = False
        mesb(CHG).Height = 13
        mesb(CHG).Width = J
        ' The marker sits 5 pixels up and left of (AX, AY); the caption goes above-right for mark
        ' type 0 and level-right otherwise, e.g. AX = 100, AY = 200 puts the marker at (95, 195)
        ' and the caption at (105, 185) for type 0 or (107, 193) for others.
        marub(CHG).Left = AX - 5
        marub(CHG).Top = AY - 5
        If Val(A(CHG, 3)) = 0 Then
            mesb(CHG).Left = AX + 5
            mesb(CHG).Top = AY - 15
        Else
            mesb(CHG).Left = AX + 7
            mesb(CHG).Top = AY - 7

        End If
    End Sub

    ''' <summary>
    ''' Shows the markers of points 1 to MSU, each with the picture of its mark type.
    ''' </summary>
    Private Sub MARKSHOW()
        Dim I As Short
        For I = 1 To MSU
            ' Any mark value that Val reads as 0 gets red.png; every other value gets arrow.png.
            If Val(A(I, 3)) = 0 Then
                marub(I).Image = LoadPicture(CurDir() & "\predata\red.png")
            Else
                marub(I).Image = LoadPicture(CurDir() & "\predata\arrow.png")
            End If
            marub(I).Visible = True
            mesb(I).Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Lays out points 1 to MSU from A; all other markers are hidden.
    ''' </summary>
    Private Sub MARKALL()
        Dim I As Short
        ' Indices 0 to 50 are hidden first, so a marker left over after a delete stays hidden.
        For I = 0 To 50
            marub(I).Visible = False
            mesb(I).Visible = False
        Next
        For I = 1 To MSU
            ' MARKSET reads CHG, AX, AY and BNNAME, so each is set before the call; CHG is left on
            ' the last point when the loop ends.
            CHG = I
            AX = Val(A(I, 1))
            AY = Val(A(I, 2))
            BNNAME = A(I, 4)
            MARKSET()
        Next
    End Sub

    Private Sub FrmPref_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim I As Short

        ' kdata.csv: row 0 is the header, rows 1 to MSU the points, six fields a row.
        FileOpen(1, CurDir() & "\predata\" & KENNAME & "\kdata.csv", OpenMode.Input)
        ' MSU starts at -1 so it ends as the index of the last row read; an empty file leaves it
        ' at -1.
        MSU = -1
        Do While Not EOF(1)
            MSU = MSU + 1
            For I = 1 To 6
                ' Input reads one comma-separated field per call, so each row must hold six fields
                ' for the rows to stay aligned.
                Input(1, A(MSU, I))
            Next
        Loop
        FileClose(1)

        ' The map fills the 720x540 area under the menu.
        mmap.SizeMode = PictureBoxSizeMode.StretchImage
        mmap.SetBounds(0, 24, 720, 540)
        mmap.Image = LoadPicture(CurDir() & "\predata\" & KENNAME & "\kmap.png")

        ' MARKALL positions the markers, then MARKSHOW loads their images and makes them visible.
        MARKALL()
        MARKSHOW()
        glist.Items.Clear()
        For I = 0 To MSU
            glist.Items.Add(A(I, 4))
        Next

        ' FF 0 means no edit is pending, PH 0 means markers are shown, and PHVD 0 keeps endd from
        ' sending an MCI close.
        FF = 0
        PH = 0
        PHVD = 0
        Command4.Text = "●消す"
        Command1.Visible = False
        nmchg.Visible = False
        maph_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The task chosen in the list that a right click on point CHG opens.
    ''' </summary>
    Private Sub List1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List1.SelectedIndexChanged
        Dim I, J As Short
        Select Case List1.SelectedIndex
            Case 0 '地点移動
                IDOU()
            Case 1 '地点削除
                ' Delete shifts rows CHG+1 to MSU down one and lowers the count, e.g. MSU = 4, CHG
                ' = 2 moves rows 3 and 4 to 2 and 3 and leaves MSU = 3; the old last row stays in
                ' A but is no longer saved.
                For I = CHG To MSU - 1
                    For J = 1 To 6
                        A(I, J) = A(I + 1, J)
                    Next
                Next
                MSU = MSU - 1
                MARKALL()
                Command1_Click(Nothing, Nothing)
                ' Command1_Click titles the form after CHG, which MARKALL left on the last point,
                ' so the title is reset to the region name.
                Me.Text = KENNAME
            Case 2 '最背面へ　地図よりは前
                ' A lower child index is nearer the front, so one below the map's index puts the
                ' marker and caption just in front of the map.
                Controls.SetChildIndex(marub(CHG), Controls.GetChildIndex(mmap) - 1)
                Controls.SetChildIndex(mesb(CHG), Controls.GetChildIndex(mmap) - 1)
                Command4.Visible = True
            Case 3 '地点名変更
                ' The name box is laid over the caption, and Command1 appears at the top left as
                ' the button that finishes the edit.
                nmchg.Text = A(CHG, 4)
                nmchg.Left = mesb(CHG).Left
                nmchg.Top = mesb(CHG).Top
                nmchg.Visible = True
                nmchg.BringToFront()
                Command1.Left = 5
                Command1.Top = 25
                Command1.Visible = True
                Command1.BringToFront()
            Case 4 'マーク変更
                If Val(A(CHG, 3)) = 0 Then A(CHG, 3) = "1" Else A(CHG, 3) = "0"
                ' FF = 1 makes Command1_Click store AX, AY for the point, lay it out again with
                ' MARKSET so the caption offset follows the new mark type, and save.
                FF = 1
                Command1_Click(Nothing, Nothing)
        End Select
        ' Resetting the index to -1 raises this event again; that call matches no Case and only
        ' hides the list again.
        List1.Visible = False
        ' The same task can be chosen again the next time.
        List1.SelectedIndex = -1
    End Sub

    Private Sub kaku_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kaku.Click

        Dim DW, DH As Single

        ' DW and DH are the fractions of the image's width and height lying left of and above the
        ' view centre (360, 270) before zooming; they are reused afterwards to keep that point
        ' under the centre.
        DW = (360 - Image1.Left) / Image1.Width
        DH = (270 - Image1.Top) / Image1.Height

        ' A silver fore colour marks kaku and mkaku as disabled, so zooming stops once either is
        ' grey.
        If kaku.ForeColor = System.Drawing.Color.Silver Or mkaku.ForeColor = System.Drawing.Color.Silver Then Exit Sub

        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ShowPicture(Image1, HJNAME)

        ' SKR is the scale in tenths: below 10 it rises by 2, from 10 up by 4, e.g. 8 to 10, then
        ' 10 to 14, then 14 to 18.
        SKR = SKR + 2
        If SKR > 10 Then SKR = SKR + 2
        Image1.SizeMode = PictureBoxSizeMode.StretchImage
        ' Integer division: GENX = 720 at SKR 14 gives a width of 1008.
        Image1.Width = (GENX * SKR) \ 10
        Image1.Height = (GENY * SKR) \ 10

        If Image1.Width > 3000 Or Image1.Height > 3000 Then
            kaku.ForeColor = System.Drawing.Color.Silver
            mkaku.ForeColor = System.Drawing.Color.Silver
        End If

        VScroll4.Visible = False
        HScroll1.Visible = False

        ' A scrollbar appears only where the image overflows Image2; its range is the overflow and
        ' its value that overflow times the same fraction, e.g. a 720-wide image at left 0 gives
        ' DW = 0.5, and at 1008 wide over a 720-wide Image2 the range is 288 and the value 144.
        If Image1.Height > Image2.Height Then
            VScroll4.BringToFront()
            VScroll4.Visible = True
            VScroll4.Minimum = 0
            VScroll4.Maximum = Image1.Height - Image2.Height
            VScroll4.Value = CInt((Image1.Height - Image2.Height) * DH)
        End If

        If Image1.Width > Image2.Width Then
            HScroll1.BringToFront()
            HScroll1.Visible = True
            HScroll1.Minimum = 0
            HScroll1.Maximum = Image1.Width - Image2.Width
            HScroll1.Value = CInt((Image1.Width - Image2.Width) * DW)
        End If

        ' Later BringToFront calls end frontmost, so these buttons, the menu and the text box stay
        ' above the enlarged image.
        kaku.BringToFront()
        syuku.BringToFront()
        moto.BringToFront()
        mkaku.BringToFront()
        MainMenu1.BringToFront()
        Text1.BringToFront()
        mback.BringToFront()
        pback.BringToFront()
        pgo.BringToFront()

        syuku.ForeColor = System.Drawing.Color.Black
        moto.ForeColor = System.Drawing.Color.Black

        ' Continuing the example, Left = 360 - 1008 * 0.5 = -144, which keeps the former centre
        ' point at x = 360.
        Image1.Left = CInt(360 - Image1.Width * DW)
        Image1.Top = CInt(270 - Image1.Height * DH)

        ' An image that fits is centred instead: horizontally on the form width, vertically within
        ' 580.
        If Image1.Width <= 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height <= 540 Then Image1.Top = (580 - Image1.Height) \ 2

        If Image1.Width = 720 And Image1.Height = 540 Then Image1.Left = 0 : Image1.Top = 24

        ' At scale 10 the image is GENX by GENY, so moto is greyed.
        If SKR = 10 Then moto.ForeColor = System.Drawing.Color.Silver

        Exit Sub

    End Sub


    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click

        ' Nothing toggles without at least one point; each click flips PH between 0 (shown) and 1
        ' (hidden) along with the button caption.
        If MSU > 0 Then
            If PH = 0 Then
                Dim Z As Short
                For Z = 1 To MSU
                    marub(Z).Visible = False
                    mesb(Z).Visible = False
                Next Z
                List1.Visible = False
                Command4.Text = "●表示"
                PH = 1
            Else

                Dim Z As Short
                For Z = 1 To MSU
                    marub(Z).Visible = True
                    mesb(Z).Visible = True
                Next Z

                glist.Visible = True
                Command4.Text = "●消す"
                PH = 0
            End If
        End If

    End Sub
    Sub endd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ENDD.Click
        ' The name is quoted so a path with spaces stays one MCI argument, and PHVD is cleared so
        ' the close is sent only once.
        If PHVD = 1 Then SendString("close """ & PFLNAME & """")
        PHVD = 0
        ' Closing raises FormClosed, which saves an edit still pending.
        Me.Close()
    End Sub

    Private Sub FrmPref_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim I As Short
        ' A visible Command1 means an edit is pending, so the save path of Command1_Click runs
        ' here as well, except that there is no Refresh and cmt gets JNAME.
        If Command1.Visible Then

            ' 終了
            pfail.Enabled = True
            ENDD.Enabled = True
            nextp.Enabled = True
            glist.Enabled = True
            glist.Items.Clear()
            glist.Text = "画像リスト"

            If FF = 1 Then
                A(CHG, 1) = CStr(AX)
                A(CHG, 2) = CStr(AY)
                MARKSET()
                cmt.Text = JNAME

            Else
                If FF = 2 Then

                    MBN = Text1.Text
                    A(CHG, 6) = Text1.Text
                    maph.Enabled = True

                    kaku.ForeColor = System.Drawing.Color.Black
                    syuku.ForeColor = System.Drawing.Color.Black
                    moto.ForeColor = System.Drawing.Color.Silver
                    mkaku.ForeColor = System.Drawing.Color.Black
                End If
            End If

            If FF <> 2 Then Command4.Visible = True

            A(0, 1) = "地点Ｘ座標"
            A(0, 2) = "地点Ｙ座標"
            A(0, 3) = "マーク種類"
            A(0, 4) = "地点名"
            A(0, 5) = "ファイル名"
            A(0, 6) = "説明文"

            FileOpen(1, CurDir() & "\predata\" & KENNAME & "\kdata.csv", OpenMode.Output)
            For I = 0 To MSU
                Print(1, A(I, 1) & ",")
                Print(1, A(I, 2) & ",")
                Print(1, A(I, 3) & ",")
                Print(1, A(I, 4) & ",")
                Print(1, A(I, 5) & ",")
                PrintLine(1, A(I, 6))
                glist.Items.Add(A(I, 4))

            Next
            FileClose(1)

            MARKSHOW()


            Command1.Visible = False

            nmchg.Visible = False

            Me.Text = KENNAME & " > " & A(CHG, 4)
            FF = 0
            DX = 0
            DY = 0
        End If

    End Sub

    Private Sub Image1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image1.DoubleClick

        Dim I As Short

        ' Nothing happens while an edit is pending, and the view is reset only when FF is 0.
        If Not Command1.Visible Then

            List1.Visible = False
            Image2.Visible = False
            HScroll1.Visible = False
            VScroll4.Visible = False
            ENDD.Visible = True
            glist.Visible = True

            If FF = 0 Then

                ' Scale returns to 10 and CHG to 0; Image1 is sized and placed at GENX by GENY
                ' before it is hidden, so the next display starts unzoomed.
                SKR = 10
                CHG = 0
                Image1.SizeMode = PictureBoxSizeMode.StretchImage
                Image1.Width = GENX
                Image1.Height = GENY

                VScroll4.Visible = False
                HScroll1.Visible = False

                Image1.Left = 0
                Image1.Top = 24

                ' Only strictly smaller sizes are centred here; a width of exactly 720 or height
                ' of 540 keeps the (0, 24) corner set above.
                If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
                If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2

                Image1.Visible = False
                maph.Visible = False
                pfail.Visible = True

                ' The markers and map controls return while the picture, its zoom buttons and the
                ' media buttons are hidden.
                For I = 1 To MSU
                    marub(I).Visible = True
                    mesb(I).Visible = True
                Next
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
                Command4.Visible = True
                nextp.Visible = True
                cmt.Text = JNAME
                Me.Text = KENNAME
                glist.BringToFront()
            End If
        End If

    End Sub
End Class
