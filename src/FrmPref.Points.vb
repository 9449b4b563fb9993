' Runs the map-and-pictures view of FrmPref. Markers over a regional map open a picture, a picture
' can be zoomed out and scrolled, and a new picture can be added as a point. Shared state lives in
' SHOKI: A(i,1..6) holds each point's row (x, y, png/gif flag, name, file name, description), MSU
' counts points, CHG is the current point, SKR is the zoom in tenths and GENX/GENY are the fitted
' size that SKR scales. The marker handlers load and fit a picture and the return handlers hide it
' and show the markers again. pfail_Click appends a point, rewrites kdata.csv and enters placement
' mode through IDOU, after which FF=1 and a visible Command1 keep the return handlers from
' restoring the markers.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class FrmPref
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves the picture view for the map. PHVD=1 means a media file named by PFLNAME is open, so
    ''' a close command naming it is sent first and the flag is cleared.
    ''' </summary>
    Private Sub Image2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Image2.DoubleClick
        Dim I As Short
        If SHOKI.PHVD = 1 Then
            SendString("close """ & SHOKI.PFLNAME & """")
            SHOKI.PHVD = 0
        End If

        ' Command1 is shown only by IDOU's placement mode, so while placing a point the view
        ' switch is skipped entirely.
        If Command1.Visible = False Then
            List1.Visible = False
            Image2.Visible = False
            image3.Visible = False
            HScroll1.Visible = False
            VScroll4.Visible = False
            ENDD.Visible = True
            glist.Visible = True
            ' The markers and buttons come back only when FF is 0, that is, outside placement
            ' mode.
            If SHOKI.FF = 0 Then
                ' Zoom goes back to 10 tenths and no point is current, so the next marker click
                ' starts from the fitted size.
                SHOKI.SKR = 10
                SHOKI.CHG = 0
                Image1.SizeMode = PictureBoxSizeMode.StretchImage
                ' GENX/GENY hold the fitted size recorded by the last marker or pfail load, and
                ' centring follows the same rule used there.
                Image1.Width = SHOKI.GENX
                Image1.Height = SHOKI.GENY
                VScroll4.Visible = False
                HScroll1.Visible = False
                Image1.Left = 0
                Image1.Top = 24
                If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
                If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2

                Image1.Visible = False
                maph.Visible = False
                pfail.Visible = True
                ' Markers are indexed from 1 to MSU, and the control arrays reach index 50, the
                ' cap pfail_Click puts on MSU.
                For I = 1 To SHOKI.MSU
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
                cmt.Text = SHOKI.JNAME
                Me.Text = SHOKI.KENNAME
                glist.BringToFront()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Performs the same return to the map as Image2_DoubleClick, reached from the maph control.
    ''' Here PHVD is cleared even when it was already 0, and mback is hidden before the FF test as
    ''' well.
    ''' </summary>
    Public Sub maph_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles maph.Click
        Dim I As Short
        If SHOKI.PHVD = 1 Then
            SendString("close """ & SHOKI.PFLNAME & """")
        End If
        SHOKI.PHVD = 0
        If Command1.Visible = False Then
            List1.Visible = False
            Image2.Visible = False
            image3.Visible = False
            HScroll1.Visible = False
            VScroll4.Visible = False
            ENDD.Visible = True
            mback.Visible = False
            glist.Visible = True
            If SHOKI.FF = 0 Then
                SHOKI.SKR = 10
                SHOKI.CHG = 0
                Image1.SizeMode = PictureBoxSizeMode.StretchImage
                Image1.Width = SHOKI.GENX
                Image1.Height = SHOKI.GENY
                VScroll4.Visible = False
                HScroll1.Visible = False
                Image1.Left = 0
                Image1.Top = 24
                If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
                If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2

                Image1.Visible = False
                maph.Visible = False
                pfail.Visible = True
                For I = 1 To SHOKI.MSU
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
                cmt.Text = SHOKI.JNAME
                Me.Text = SHOKI.KENNAME
                glist.BringToFront()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Opens point Index: loads its picture, fits it into the 720x540 frame and records the fitted
    ''' size. A left click then shows the picture view, and a right click shows List1 beside the
    ''' marker instead. mesb_MouseDown repeats this for the name label with the same index.
    ''' </summary>
    Private Sub marub_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles marub.MouseDown
        Dim Index As Short = marub.GetIndex(eventSender)
        Dim nax, nay As Short
        Dim GX, GY As Single
        ' Any failure below, including a missing picture file, jumps to NDTA. Resume Next then
        ' carries on with the statement after the one that failed.
        On Error GoTo NDTA

        Me.Cursor = Cursors.WaitCursor
        SHOKI.CHG = Index
        List1.Visible = False
        mesb(Index).BringToFront()
        marub(Index).BringToFront()
        Image1.BringToFront()
        SHOKI.BNNAME = SHOKI.A(Index, 4)
        Image1.Visible = False
        ' AutoSize makes Image1 take the picture's own size, so nax and nay below read its native
        ' pixels.
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ' Column 5 of A is the file name, looked up under predata\<KENNAME> in the current
        ' directory, and SVNAME keeps that folder.
        SHOKI.PFLNAME = CurDir() & "\predata\" & SHOKI.KENNAME & "\" & SHOKI.A(Index, 5)
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME

        Me.Text = SHOKI.KENNAME & " > " & SHOKI.A(Index, 4)
        ShowPicture(Image1, SHOKI.PFLNAME)
        nax = Image1.Width
        nay = Image1.Height
        SHOKI.SKR = 10
        ' Only oversized pictures are scaled, and the larger ratio decides so both sides fit. For
        ' example, 1440x540 gives GX=2 and GY=1, so 720x270, while 800x1080 gives GX≈1.11 and
        ' GY=2, so 400x540.
        If nax > 720 Or nay > 540 Then

            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            GX = (nax / 720)
            GY = (nay / 540)
            If GX > GY Then
                Image1.Width = 720
                Image1.Height = CInt(nay / GX)
            Else
                Image1.Width = CInt(nax / GY)
                Image1.Height = 540
            End If
        End If

        ' GENX/GENY become the 10-tenths size that syuku_Click scales and the return handlers
        ' restore.
        SHOKI.GENX = Image1.Width
        SHOKI.GENY = Image1.Height
        Image1.Left = 0
        Image1.Top = 24
        ' Horizontal centring uses the form width and vertical centring a fixed 580-pixel band, so
        ' a height of 270 gives Top=(580-270)\2=155.
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2

        ' Columns 1, 2 and 6 supply the point's position and description text.
        SHOKI.AX = SHOKI.A(Index, 1)
        SHOKI.AY = SHOKI.A(Index, 2)
        SHOKI.BNNAME = SHOKI.A(Index, 4)
        SHOKI.MBN = SHOKI.A(Index, 6)
        Command1.Visible = False
        Command4.Visible = False
        ' A right click only positions List1 near marub(CHG) and leaves the picture hidden.
        If eventArgs.Button = MouseButtons.Right Then
            List1.Left = marub(SHOKI.CHG).Left + 15
            List1.Top = marub(SHOKI.CHG).Top + 10
            List1.Visible = True
            List1.BringToFront()

        Else

            ' PMT=0 selects the help hint saying the description can be edited by clicking it.
            SHOKI.PMT = 0
            Text1.Visible = True
            pfail.Visible = False
            ENDD.Visible = False
            Text1.Text = SHOKI.MBN
            Text1.Enabled = True
            Text1.Visible = True
            maph.Visible = True
            nextp.Visible = False
            kaku.Visible = True
            syuku.Visible = True
            moto.Visible = True
            mkaku.Visible = True
            Image2.BringToFront()
            Image1.BringToFront()
            Command1.BringToFront()

            Image1.Visible = True
            Image2.Visible = True
            kaku.BringToFront()
            syuku.BringToFront()
            moto.BringToFront()
            mkaku.BringToFront()
            MainMenu1.BringToFront()
            Text1.BringToFront()
            Command1.BringToFront()

            kaku.ForeColor = System.Drawing.Color.Black
            mkaku.ForeColor = System.Drawing.Color.Black
            syuku.ForeColor = System.Drawing.Color.Black
            ' moto is greyed because the picture sits at SKR=10, and syuku_Click turns it black
            ' again.
            moto.ForeColor = System.Drawing.Color.Silver
            ' HJNAME is the path syuku_Click reloads, and after the NDTA path it holds the
            ' white.png path.
            SHOKI.HJNAME = SHOKI.PFLNAME
        End If
        Me.Cursor = Cursors.Arrow
        Exit Sub
NDTA:
        ' If white.png loads, the code that follows sizes the frame from it, and the zoom steps
        ' reload it through PFLNAME.
        SHOKI.PFLNAME = CurDir() & "\predata\white.png"
        ShowPicture(Image1, SHOKI.PFLNAME)
        ' The message reports that the KENNAME folder has no picture data. Since the handler stays
        ' active, every later failing statement comes here again.
        MessageBox.Show("フォルダ(" & SHOKI.KENNAME & ")に画像データがありません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        Resume Next

    End Sub
    ''' <summary>
    ''' Does the same as marub_MouseDown, triggered by the name label. CHG is set before the wait
    ''' cursor here, and List1 is still placed beside marub(CHG).
    ''' </summary>
    Private Sub mesb_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles mesb.MouseDown
        Dim Index As Short = mesb.GetIndex(eventSender)
        Dim nax, nay As Short
        Dim GX, GY As Single
        On Error GoTo NDTA
        SHOKI.CHG = Index
        Me.Cursor = Cursors.WaitCursor
        List1.Visible = False
        mesb(Index).BringToFront()
        marub(Index).BringToFront()
        Image1.BringToFront()
        SHOKI.BNNAME = SHOKI.A(Index, 4)
        Image1.Visible = False
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        SHOKI.PFLNAME = CurDir() & "\predata\" & SHOKI.KENNAME & "\" & SHOKI.A(Index, 5)
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME

        Me.Text = SHOKI.KENNAME & " > " & SHOKI.A(Index, 4)
        ShowPicture(Image1, SHOKI.PFLNAME)
        nax = Image1.Width
        nay = Image1.Height
        SHOKI.SKR = 10
        If nax > 720 Or nay > 540 Then

            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            GX = (nax / 720)
            GY = (nay / 540)
            If GX > GY Then
                Image1.Width = 720
                Image1.Height = CInt(nay / GX)
            Else
                Image1.Width = CInt(nax / GY)
                Image1.Height = 540
            End If
        End If

        SHOKI.GENX = Image1.Width
        SHOKI.GENY = Image1.Height
        Image1.Left = 0
        Image1.Top = 24
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2

        SHOKI.AX = SHOKI.A(Index, 1)
        SHOKI.AY = SHOKI.A(Index, 2)
        SHOKI.BNNAME = SHOKI.A(Index, 4)
        SHOKI.MBN = SHOKI.A(Index, 6)
        Command1.Visible = False
        Command4.Visible = False
        If eventArgs.Button = MouseButtons.Right Then
            List1.Left = marub(SHOKI.CHG).Left + 15
            List1.Top = marub(SHOKI.CHG).Top + 10
            List1.Visible = True
            List1.BringToFront()

        Else

            SHOKI.PMT = 0
            Text1.Visible = True
            pfail.Visible = False
            ENDD.Visible = False
            Text1.Text = SHOKI.MBN
            Text1.Enabled = True
            Text1.Visible = True
            maph.Visible = True
            nextp.Visible = False
            kaku.Visible = True
            syuku.Visible = True
            moto.Visible = True
            mkaku.Visible = True
            Image2.BringToFront()
            Image1.BringToFront()
            Command1.BringToFront()
            Image1.Visible = True
            Image2.Visible = True
            kaku.BringToFront()
            syuku.BringToFront()
            moto.BringToFront()
            mkaku.BringToFront()
            MainMenu1.BringToFront()
            Text1.BringToFront()
            Command1.BringToFront()

            kaku.ForeColor = System.Drawing.Color.Black
            mkaku.ForeColor = System.Drawing.Color.Black
            syuku.ForeColor = System.Drawing.Color.Black
            moto.ForeColor = System.Drawing.Color.Silver
            SHOKI.HJNAME = SHOKI.PFLNAME
        End If
        Me.Cursor = Cursors.Arrow
        Exit Sub
NDTA:
        SHOKI.PFLNAME = CurDir() & "\predata\white.png"
        ShowPicture(Image1, SHOKI.PFLNAME)
        MessageBox.Show("フォルダ(" & SHOKI.KENNAME & ")に画像データがありません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        Resume Next
    End Sub
    ''' <summary>
    ''' Clears every label highlight by looping over indices 0 to 50, so both control arrays need
    ''' all 51 members.
    ''' </summary>
    Private Sub mesb_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles mesb.MouseLeave
        Dim K As Short
        For K = 0 To 50

            mesb(K).BackColor = System.Drawing.Color.Pink
        Next
    End Sub
    ''' <summary>
    ''' Highlights the label under the cursor. All 51 labels go pink first, so at most one is
    ''' yellow.
    ''' </summary>
    Private Sub mesb_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles mesb.MouseMove
        Dim Index As Short = mesb.GetIndex(eventSender)
        Dim K As Short

        For K = 0 To 50

            mesb(K).BackColor = System.Drawing.Color.Pink
        Next
        mesb(Index).BackColor = System.Drawing.Color.Yellow

    End Sub
    ''' <summary>
    ''' Leaving a dot clears the label highlights, since the dots themselves are never recoloured.
    ''' </summary>
    Private Sub marub_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles marub.MouseLeave
        Dim K As Short
        For K = 0 To 50

            mesb(K).BackColor = System.Drawing.Color.Pink
        Next
    End Sub
    ''' <summary>
    ''' Hovering a dot highlights the label that has the same index.
    ''' </summary>
    Private Sub marub_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles marub.MouseMove
        Dim Index As Short = marub.GetIndex(eventSender)
        Dim K As Short

        For K = 0 To 50

            mesb(K).BackColor = System.Drawing.Color.Pink
        Next
        mesb(Index).BackColor = System.Drawing.Color.Yellow

    End Sub
    ''' <summary>
    ''' Hides markers 1 to MSU and List1, and with MSU at 0 it changes nothing.
    ''' </summary>
    Private Sub Option1_Click(ByRef Index As Short)
        Dim K As Short
        If SHOKI.MSU > 0 Then
            For K = 1 To SHOKI.MSU
                marub(K).Visible = False
                mesb(K).Visible = False
            Next
            List1.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Adds a picture as a new point. FrmFLDIR is shown modally, and afterwards PFLNAME is read as
    ''' the full path and PTNAME as the file name. An empty PFLNAME or a name without a 3- or
    ''' 4-letter extension leaves the data unchanged. Otherwise the picture is fitted, appended to
    ''' A, all rows are written to kdata.csv, and IDOU starts placement mode.
    ''' </summary>
    Public Sub pfail_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pfail.Click
        Dim I As Short
        Dim GX, GY As Single
        Dim nax, nay As Short
        Dim f, g As String

        If SHOKI.PHVD = 1 Then
            SendString("close """ & SHOKI.PFLNAME & """")
        End If
        SHOKI.PHVD = 0
        List1.Visible = False


        ' ENDD and pfail stay disabled across the dialog and are re-enabled only on the two early
        ' exits. On success they stay off, with IDOU disabling pfail again.
        ENDD.Enabled = False
        pfail.Enabled = False
        SHOKI.PMT = 0
        FrmFLDIR.ShowDialog()

        kaku.Visible = False
        syuku.Visible = False
        If SHOKI.MSU > 0 Then
            Command4.Visible = True
        Else
            Command4.Visible = False
        End If


        HScroll1.Visible = False
        VScroll4.Visible = False

        If SHOKI.PFLNAME = "" Then
            ENDD.Enabled = True
            pfail.Enabled = True
            Exit Sub
        End If

        SHOKI.FF = 0
        ' f and g are the last 4 and 5 characters: "a.jpg" passes via f=".jpg", "a.jpeg" via
        ' g=".jpeg", and "readme" fails both.
        f = VB.Right(Trim(SHOKI.PFLNAME), 4)
        g = VB.Right(Trim(SHOKI.PFLNAME), 5)
        If VB.Left(f, 1) <> "." And VB.Left(g, 1) <> "." Then
            ENDD.Enabled = True
            pfail.Enabled = True
            Exit Sub
        End If

        For I = 1 To 50
            If Mid(SHOKI.PTNAME, I, 1) = "." Then Exit For
        Next


        SHOKI.BNNAME = VB.Left(SHOKI.PTNAME, I - 1)

        Me.Cursor = Cursors.WaitCursor

        Image1.Visible = False
        Image1.SizeMode = PictureBoxSizeMode.AutoSize

        ShowPicture(Image1, SHOKI.PFLNAME)
        nax = Image1.Width
        nay = Image1.Height

        ' Fitting works as in marub_MouseDown and records GENX/GENY for later zooming.
        SHOKI.SKR = 10
        If nax > 720 Or nay > 540 Then

            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            GX = (nax / 720)
            GY = (nay / 540)
            If GX > GY Then
                Image1.Width = 720
                Image1.Height = CInt(nay / GX)
            Else
                Image1.Width = CInt(nax / GY)
                Image1.Height = 540
            End If
        End If


        SHOKI.GENX = Image1.Width
        SHOKI.GENY = Image1.Height
        Image1.Left = 0
        Image1.Top = 24
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2

        Command1.Visible = False
        kaku.Visible = False
        syuku.Visible = False
        moto.Visible = False
        mkaku.Visible = False
        moto.ForeColor = System.Drawing.Color.Silver

        ' glist is refilled below from every row written to the file, row 0 included.
        glist.Items.Clear()
        glist.Text = "画像リスト"

        ' At 50 points the cap makes the new picture overwrite row 50 instead of adding a row.
        SHOKI.MSU = SHOKI.MSU + 1
        If SHOKI.MSU > 50 Then SHOKI.MSU = 50
        SHOKI.CHG = SHOKI.MSU
        ' The new point starts at 360,270, the centre of the 720x540 frame, where IDOU's two lines
        ' cross.
        SHOKI.AX = 360
        SHOKI.AY = 270
        SHOKI.MBN = "説明文の入力、訂正。　ここをクリック。"

        SHOKI.A(SHOKI.MSU, 1) = "360"
        SHOKI.A(SHOKI.MSU, 2) = "270"
        SHOKI.A(SHOKI.MSU, 3) = "0"
        ' Column 3 becomes "1" only for .png or .gif in all-lower or all-upper case. Mixed case
        ' and 4-letter extensions give "0", because f holds only four characters.
        If f = ".png" Or f = ".PNG" Or f = ".gif" Or f = ".GIF" Then SHOKI.A(SHOKI.MSU, 3) = "1"
        SHOKI.A(SHOKI.MSU, 4) = SHOKI.BNNAME
        SHOKI.A(SHOKI.MSU, 5) = SHOKI.PTNAME
        SHOKI.A(SHOKI.MSU, 6) = SHOKI.MBN

        ' kdata.csv is replaced by rows 0 to MSU, each with six comma-separated fields ending in
        ' the description, and file number 1 must not already be open.
        FileOpen(1, CurDir() & "\predata\" & SHOKI.KENNAME & "\kdata.csv", OpenMode.Output)
        For I = 0 To SHOKI.MSU

            ' Print writes without ending the line, and PrintLine closes the row after field 6.
            Print(1, SHOKI.A(I, 1) & ",")
            Print(1, SHOKI.A(I, 2) & ",")
            Print(1, SHOKI.A(I, 3) & ",")
            Print(1, SHOKI.A(I, 4) & ",")
            Print(1, SHOKI.A(I, 5) & ",")
            PrintLine(1, SHOKI.A(I, 6))
            glist.Items.Add(SHOKI.A(I, 4))

        Next
        FileClose(1)
        IDOU()
    End Sub

    ''' <summary>
    ''' The placement mode: a click on the map moves point CHG and データ保存 saves it.
    ''' </summary>
    Private Sub IDOU()
        ' gco draws directly on mmap's screen surface, so the cross is not kept and disappears on
        ' mmap's next repaint.
        Dim gco As System.Drawing.Graphics = Me.mmap.CreateGraphics
        Dim I As Short
        ' FF=1 stops the return handlers from restoring markers, and the Command1 shown below
        ' makes them skip the whole switch.
        SHOKI.FF = 1
        pfail.Enabled = False
        Command1.Left = 5
        Command1.Top = 25
        Command1.Visible = True
        ' Markers 0 to 50 are hidden, so the control arrays need every index in that range.
        For I = 0 To 50

            marub(I).Visible = False
            mesb(I).Visible = False
        Next

        cmt.Text = "・地点移動→画面をクリックした所に地点が移動。画面左上の「データ保存」ボタンクリックで保存。"

        cmt.BringToFront()
        cmt.Visible = True


        Command4.Visible = False
        glist.Visible = False
        ' glist appears only when at least one point exists.
        If SHOKI.MSU > 0 Then glist.Visible = True
        ' Refresh repaints the form and its children first, so the lines drawn afterwards are not
        ' wiped by that repaint.
        Me.Refresh()
        ' A horizontal line at y=270 and a vertical one at x=360 mark the centre of the 720x540
        ' area, the starting spot of a new point.
        gco.DrawLine(Pens.Black, 0, 270, 720, 270)
        gco.DrawLine(Pens.Black, 360, 0, 360, 540)
        gco.Dispose()
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub HScroll1_Change(ByVal newScrollValue As Integer)
        ScrollImage1()
    End Sub
    ''' <summary>
    ''' Moves Image1 opposite the scroll values, so a larger value shifts the picture further left
    ''' or up. The VB6 user-scale helpers convert those values to pixels, and
    ''' BoundsSpecified.Location keeps the size, so the zero width and height are ignored.
    ''' </summary>
    Private Sub ScrollImage1()
        Image1.SetBounds(VB6.ToPixelsUserX(-HScroll1.Value, 0, 698.272, 707), VB6.ToPixelsUserY(-VScroll4.Value, 0, 525, 525), 0, 0, Windows.Forms.BoundsSpecified.Location)
    End Sub
    Private Sub HScroll1_ThumbTrack(ByVal newScrollValue As Integer)
        ScrollImage1()
    End Sub

    Private Sub VScroll4_Change(ByVal newScrollValue As Integer)
        ScrollImage1()
    End Sub
    Private Sub VScroll4_ThumbTrack(ByVal newScrollValue As Integer)
        ScrollImage1()
    End Sub
    ''' <summary>
    ''' Only ThumbTrack and EndScroll reposition the image. Other actions such as arrow clicks are
    ''' followed by an EndScroll, which then moves it.
    ''' </summary>
    Private Sub HScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles HScroll1.Scroll
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack

                HScroll1_ThumbTrack(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll

                HScroll1_Change(eventArgs.NewValue)
        End Select
    End Sub
    ''' <summary>
    ''' Applies the same dispatch to the vertical bar.
    ''' </summary>
    Private Sub VScroll4_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll4.Scroll
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack

                VScroll4_ThumbTrack(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll

                VScroll4_Change(eventArgs.NewValue)
        End Select
    End Sub
    ''' <summary>
    ''' Zooms the picture out one step around the frame centre. The picture is reloaded from HJNAME
    ''' at native size and then stretched to SKR tenths of GENX/GENY, with a scrollbar for any side
    ''' larger than Image2.
    ''' </summary>
    Private Sub syuku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles syuku.Click

        Dim MIDDLEX, MIDDLEY As Single
        ' MIDDLEX/MIDDLEY are the fractions of the picture under the frame centre 360,270, taken
        ' before the size changes, so Left=-360 with Width=1440 gives 0.5.
        MIDDLEX = (360 - Image1.Left) / Image1.Width
        MIDDLEY = (270 - Image1.Top) / Image1.Height
        ' Silver marks the button as off, and it turns silver at the smallest zoom.
        If syuku.ForeColor = System.Drawing.Color.Silver Then

            Exit Sub
        End If
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ShowPicture(Image1, SHOKI.HJNAME)
        ' Steps are 2 tenths at or below 10 and 4 above: 14 becomes 12, which is still above 10,
        ' so it ends at 10, and 10 goes to 8, 6, 4, 2.
        SHOKI.SKR = SHOKI.SKR - 2
        If SHOKI.SKR > 10 Then SHOKI.SKR = SHOKI.SKR - 2
        ' The floor is 2 tenths, and reaching it greys syuku so further clicks return early.
        If SHOKI.SKR < 3 Then
            SHOKI.SKR = 2
            syuku.ForeColor = System.Drawing.Color.Silver

        End If
        Image1.SizeMode = PictureBoxSizeMode.StretchImage
        ' The product is taken before the integer division, so GENX 720 at SKR 8 gives
        ' 5760\10=576.
        Image1.Width = SHOKI.GENX * SHOKI.SKR \ 10
        Image1.Height = SHOKI.GENY * SHOKI.SKR \ 10

        VScroll4.Visible = False
        HScroll1.Visible = False

        ' Scroll ranges equal the overflow, and each value starts in the middle to match the
        ' centred placement below.
        If Image1.Height > Image2.Height Then
            VScroll4.BringToFront()
            VScroll4.Visible = True
            VScroll4.Minimum = 0
            VScroll4.Maximum = Image1.Height - Image2.Height
            VScroll4.Value = (Image1.Height - Image2.Height) \ 2
        End If

        If Image1.Width > Image2.Width Then
            HScroll1.BringToFront()
            HScroll1.Visible = True
            HScroll1.Minimum = 0
            HScroll1.Maximum = Image1.Width - Image2.Width
            HScroll1.Value = (Image1.Width - Image2.Width) \ 2
        End If

        kaku.BringToFront()
        syuku.BringToFront()
        moto.BringToFront()
        mkaku.BringToFront()
        MainMenu1.BringToFront()
        Text1.BringToFront()
        mback.BringToFront()
        pback.BringToFront()
        pgo.BringToFront()
        kaku.ForeColor = System.Drawing.Color.Black
        moto.ForeColor = System.Drawing.Color.Black
        mkaku.ForeColor = System.Drawing.Color.Black
        ' Default placement centres the picture on the 720x540 frame, so Width 1008 gives
        ' Left=-288\2=-144.
        Image1.Left = -(Image1.Width - 720) \ 2
        Image1.Top = -(Image1.Height - 540) \ 2

        ' While the picture is still enlarged, the spot recorded in MIDDLEX/MIDDLEY goes back
        ' under 360,270 and is clamped so the picture still covers the frame. Width 1008 with
        ' MIDDLEX 0.5 gives Left=360-504=-144, which lies between 0 and 720-1008=-288.
        If SHOKI.SKR > 10 Then
            Image1.Left = CInt(360 - Image1.Width * MIDDLEX)
            Image1.Top = CInt(270 - Image1.Height * MIDDLEY)
            If Image1.Left > 0 Then Image1.Left = 0
            If Image1.Top > 0 Then Image1.Top = 0
            If 720 - Image1.Width > Image1.Left Then Image1.Left = 720 - Image1.Width
            If 540 - Image1.Height > Image1.Top Then Image1.Top = 540 - Image1.Height

        End If

        ' A picture no larger than the frame is centred as in the marker handlers, and an exact
        ' 720x540 fit returns to 0,24.
        If Image1.Width <= 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height <= 540 Then Image1.Top = (580 - Image1.Height) \ 2
        If Image1.Width = 720 And Image1.Height = 540 Then
            Image1.Left = 0
            Image1.Top = 24
        End If
        ' moto greys only when SKR is back at 10, which the step from 14 or 12 reaches.
        If SHOKI.SKR = 10 Then moto.ForeColor = System.Drawing.Color.Silver

    End Sub

    ''' <summary>
    ''' Picks the hint shown in cmt. A hidden maph means the map view with markers. Otherwise PHVD=1
    ''' gives playback hints, PMT=0 gives the hint that the description can be edited, and other PMT
    ''' values say it cannot be edited for another picture.
    ''' </summary>
    Private Sub ヘルプToolStripMenuItem_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ヘルプToolStripMenuItem.MouseMove
        If maph.Visible = False Then

            cmt.Text = "・画面をＷクリック→日本地図に戻る　　　　・「●消す」クリック→地点を画面から消す" & vbLf & "・●または地点名を　[左]クリック→画像表示　[右]クリック→作業選択"
        Else
            If SHOKI.PHVD = 0 Then
                If SHOKI.PMT = 0 Then
                    cmt.Text = "・画像をＷクリック→" & SHOKI.KENNAME & "の地図に戻る　　　・画像の説明文をクリック→説明文訂正" & vbLf & "・拡大時、画像ドラッグ→画像移動　　　・[縮]→画像縮小　[拡]→拡大　[元]→元画像　 [最]→最拡大"


                Else
                    cmt.Text = "・画像をＷクリック→" & SHOKI.KENNAME & "の地図に戻る　　　・別画像表示のときは説明文を訂正できない" & vbLf & "・拡大時、画像ドラッグ→画像移動　　　・[縮]→画像縮小　[拡]→拡大　[元]→元画像　 [最]→最拡大"


                End If
            Else
                cmt.Text = "・[＞]→再生　　[||]→一時停止　　[□]→停止。最初から。"
            End If
        End If
        ' cmt is raised so the hint stays above the picture and the markers.
        cmt.BringToFront()
    End Sub


End Class
