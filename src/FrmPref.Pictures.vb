' Shows and navigates pictures and video on the form: fitting a picture to a 720×540 area,
' zooming, dragging, stepping through a file list, and placing a point on the map. The handlers
' share state through SHOKI fields. GENX and GENY hold the fitted base size, SKR is 10 at base
' size and larger after zooming, HJNAME is the file now shown, and JF and FN walk the SHOKI.fl
' list. Buttons whose ForeColor is Silver do nothing, so every handler that changes the view
' resets those colours to match what the user may do next. Video goes through SendString command
' strings addressed by SHOKI.PFLNAME, and image3's window handle is passed in them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class FrmPref
	Inherits System.Windows.Forms.Form
	
    Private Sub Image1_MouseMove(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.MouseEventArgs) Handles Image1.MouseMove
        Dim pointX, pointY As Short
        cmt.SendToBack()
        ' Dragging only applies once a zoom has pushed SKR above 10, and only while one of the
        ' scroll bars is shown.
        If SHOKI.SKR > 10 Then
            ' DX and DY are set by Image1_MouseDown and zeroed by Image1_MouseUp, so this branch
            ' runs only while the button is held.
            If (SHOKI.DX > 0 And SHOKI.DY > 0) And (HScroll1.Visible = True Or VScroll4.Visible = True) Then
                ' Left is clamped between Image2.Width - Image1.Width and 0, so the picture edge
                ' never moves inside the viewport. For example, 3024 wide over a 720 viewport
                ' allows -2304..0. If Image1 is narrower, the second clamp forces 0.
                pointX = Image1.Left + EventArgs.X - SHOKI.DX
                If pointX < (Image2.Width - Image1.Width) Then
                    pointX = Image2.Width - Image1.Width
                End If
                If pointX > 0 Then
                    pointX = 0
                End If
                pointY = Image1.Top + EventArgs.Y - SHOKI.DY
                If pointY < (Image2.Height - Image1.Height) Then
                    pointY = Image2.Height - Image1.Height
                End If
                If pointY > 0 Then
                    pointY = 0
                End If
                Image1.Left = pointX
                Image1.Top = pointY
                ' The scroll values are the negated offsets, which keeps the bars in step with the
                ' dragged picture.
                HScroll1.Value = -Image1.Left
                VScroll4.Value = -Image1.Top
            End If
        End If
    End Sub

    Private Sub Image2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Image2.MouseMove
        cmt.SendToBack()
    End Sub
	
    Private Sub Image1_MouseDown(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Image1.MouseDown
        ' The press position is recorded so MouseMove can move the picture by the pointer's travel
        ' relative to this spot.
        SHOKI.DX = eventArgs.X
        SHOKI.DY = eventArgs.Y

        ' The zoom and reset buttons are raised above the picture so dragging does not hide them.
        kaku.BringToFront()
        syuku.BringToFront()
        moto.BringToFront()
        mkaku.BringToFront()
        MainMenu1.BringToFront()
    End Sub
	
    Private Sub Image1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Image1.MouseUp
        ' Zeroing these stops Image1_MouseMove from dragging until the next press.
        SHOKI.DX = 0
        SHOKI.DY = 0
    End Sub
	
    Private Sub mmap_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mmap.DoubleClick
        ' A double-click closes the form only when no point entry is pending, meaning Command1 is
        ' hidden.
        If Command1.Visible = False Then
            Me.Close()
        End If
    End Sub
	
    Private Sub mmap_MouseDown(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles mmap.MouseDown
        ' A graphics object from CreateGraphics is used for temporary cross-hair lines and
        ' disposed at the end of the handler.
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y
        Dim g As Graphics
        g = mmap.CreateGraphics
        ' Only the left button places a point.
        If eventArgs.Button = MouseButtons.Left Then
            ' FF is set to 2 by Text1_MouseDown, so point placing works only after that entry
            ' step.
            If SHOKI.FF > 0 Then
                SHOKI.AX = CShort(Int(X))
                ' 24 is added to Y, the same 24 used as Image1.Top when a picture is placed at the
                ' top.
                SHOKI.AY = CShort(Int(Y) + 24)
                Command1.Visible = True
                ' Refresh repaints first and the lines are drawn afterwards, so the old cross-hair
                ' is cleared and the new one is not painted over. The lines last only until the
                ' next repaint.
                Refresh()
                g.DrawLine(System.Drawing.Pens.Black, 0, Y, 720, Y)
                g.DrawLine(System.Drawing.Pens.Black, X, 0, X, 540)
                cmt.Text = "・地点移動→画面をクリックした所に●が移動　　地点の座標(" & CStr(SHOKI.AX) & "," & CStr(SHOKI.AY) & ")"
            End If
            ' List1's visibility is tested before List1 is hidden below, so Command4 appears only
            ' if the list was open when the click came.
            If List1.Visible = True Then Command4.Visible = True
        End If
        List1.Visible = False
        g.Dispose()
    End Sub
	
    Private Sub Text1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseDown
        ' Entry starts only when PMT is 0 and no entry is already in progress.
        ' glist_SelectedIndexChanged and mback_Click set PMT to 0, and nextp_Click sets it to 1.
        If SHOKI.PMT = 0 And Command1.Visible = False Then
            '指定地点入力指示
            SHOKI.FF = 2
            maph.Enabled = False
            nextp.Enabled = False
            Command1.Left = 5
            Command1.Top = 25
            Command1.BringToFront()
            Command1.Visible = True
            kaku.ForeColor = System.Drawing.Color.Silver
            syuku.ForeColor = System.Drawing.Color.Silver
            moto.ForeColor = System.Drawing.Color.Silver
            mkaku.ForeColor = System.Drawing.Color.Silver
            'バックで元画面の本体の大きさで固定
            Image1.SizeMode = PictureBoxSizeMode.AutoSize
            ' With AutoSize set, the image loads first. The control is then stretched back to the
            ' stored base size GENX×GENY, cancelling any zoom.
            ShowPicture(Image1, SHOKI.PFLNAME)
            SHOKI.SKR = 10
            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            Image1.Width = SHOKI.GENX
            Image1.Height = SHOKI.GENY
            VScroll4.Visible = False
            HScroll1.Visible = False
            Image1.Left = 0 : Image1.Top = 24
            ' Centring example: a picture 450 high gets Top = (580 - 450) \ 2 = 65. Width and
            ' height of exactly 720 and 540 keep Left 0 and Top 24.
            If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
            If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
        End If
    End Sub
	
    Private Sub nmchg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nmchg.TextChanged
        ' Command1 is enabled only while the name is not empty.
        Command1.Enabled = False
        If nmchg.Text <> "" Then Command1.Enabled = True
        ' The name is written into column 4 of SHOKI.A at row CHG, and the label is refreshed from
        ' it.
        SHOKI.A(SHOKI.CHG, 4) = nmchg.Text 'リストの呼称も一緒に変える
        '一旦リセットして再設定
        mesb(SHOKI.CHG).AutoSize = True
        mesb(SHOKI.CHG).Text = SHOKI.A(SHOKI.CHG, 4)
        Dim Saveleng As Short = mesb(SHOKI.CHG).Width
        mesb(SHOKI.CHG).AutoSize = False
        mesb(SHOKI.CHG).Height = 13
        mesb(SHOKI.CHG).Width = Saveleng
    End Sub
	
    Private Sub nextp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles nextp.Click
        '次の画像を表示
        Dim zx, zy As Single
        Dim ax, ay As Short
        If SHOKI.PHVD = 1 Then '連続画像表示があれば　ｖｂでｋｅｙ
            ' A video that is still open is closed before another file is chosen.
            SendString("close """ & SHOKI.PFLNAME & """")
        End If
        ' PHVD is cleared before the dialog and read again after it, so the later branch depends
        ' on whatever FrmFLDIR leaves in SHOKI.
        SHOKI.PHVD = 0
        SHOKI.PMT = 1
        FrmFLDIR.ShowDialog()
        ' When no file is chosen, the handler returns with PHVD and PMT already changed but the
        ' controls untouched.
        If SHOKI.PFLNAME = "" Then Exit Sub '選択しないならト・ソンする
        maph.Visible = True
        pfail.Visible = False
        ENDD.Visible = False
        nextp.Visible = False
        glist.Visible = False
        Text1.Enabled = False
        Text1.Visible = True
        If SHOKI.PHVD = 1 Then '動画の場合 ｖｂでｋｅｙ
            ' The video area is fixed at 640×480, which gives a centred Left of (Me.Width - 640) \
            ' 2 and a Top of 50.
            image3.Width = 640 : image3.Height = 480
            image3.Image = Nothing
            If image3.Width < 720 Then image3.Left = (Me.Width - image3.Width) \ 2
            If image3.Height < 540 Then image3.Top = (580 - image3.Height) \ 2
            Text1.Text = "動画の再生"
            vgo.Visible = False
            vstop.Visible = True
            vpause.Visible = True
            Image2.BringToFront()
            image3.BringToFront()
            Text1.BringToFront()
            vgo.BringToFront()
            vstop.BringToFront()
            vpause.BringToFront()
            ' The command strings are sent in this order: open the file, attach it to image3's
            ' handle, then play.
            SendString("open """ & SHOKI.PFLNAME & """")
            SendString("window """ & SHOKI.PFLNAME & """ handle " & image3.Handle.ToString)
            SendString("play """ & SHOKI.PFLNAME & """")
        Else
            'バックで元画像の大きさで固定
            Image1.SizeMode = PictureBoxSizeMode.AutoSize
            ' The picture's natural size is read from the AutoSize control before any scaling.
            ShowPicture(Image1, SHOKI.PFLNAME)
            'バックに保存
            ax = Image1.Width
            ay = Image1.Height
            SHOKI.SKR = 10
            ' Fit to 720×540 keeping the aspect ratio. For example, with 1440×900, zx = 2 and zy ≈
            ' 1.67. zx is larger, so the size becomes 720×450. Pictures that already fit stay at
            ' their own size.
            If ax > 720 Or ay > 540 Then
                Image1.SizeMode = PictureBoxSizeMode.StretchImage
                zx = ax / 720
                zy = ay / 540
                If zx > zy Then
                    Image1.Width = 720
                    Image1.Height = CInt(ay / zx)
                Else
                    Image1.Width = CInt(ax / zy)
                    Image1.Height = 540
                End If
            End If
            ' GENX and GENY keep this fitted size. moto_Click and the zoom loop in mkaku_Click
            ' scale from it.
            SHOKI.GENX = Image1.Width
            SHOKI.GENY = Image1.Height 'サイズを戻す用
            Text1.Text = "同じフォルダ内の画像を順番に表示"
            Image1.Left = 0 : Image1.Top = 24
            If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
            If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
            kaku.Visible = True
            syuku.Visible = True
            moto.Visible = True
            mkaku.Visible = True

            Image2.BringToFront()
            Image1.BringToFront()
            Command1.BringToFront()
            kaku.BringToFront()
            syuku.BringToFront()
            moto.BringToFront()
            mkaku.BringToFront()
            MainMenu1.BringToFront()
            Text1.BringToFront()
            Command1.BringToFront()
            kaku.ForeColor = Color.Black
            mkaku.ForeColor = Color.Black
            syuku.ForeColor = Color.Black
            ' moto is greyed out because the picture is already at base size.
            moto.ForeColor = Color.Silver
            Me.Text = SHOKI.PTNAME
            SHOKI.HJNAME = SHOKI.PFLNAME
            ' mback and the pback/pgo pair appear only when CHG or FN is above zero.
            If SHOKI.CHG > 0 Then 'データがある場合
                mback.Visible = True : mback.BringToFront() '元に戻す
            End If
            If SHOKI.FN > 0 Then 'データがある場合
                pback.Visible = True : pback.BringToFront()
                pgo.Visible = True : pgo.BringToFront()
            End If
        End If
        Image1.Visible = True : Image2.Visible = True
    End Sub
	
    Private Sub mback_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mback.Click
        Dim zx, zy As Single
        Dim ax, ay As Short
        ' A point whose picture is missing shows white.png and the message, as in the list.
        On Error GoTo NDTA
        mback.Visible = False
        SHOKI.BNNAME = SHOKI.A(SHOKI.CHG, 4)
        '元の画像を表示 コピー
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ' The file path is built from the current directory, the predata folder, KENNAME and
        ' column 5 of SHOKI.A for row CHG.
        SHOKI.PFLNAME = CurDir() & "\predata\" & SHOKI.KENNAME & "\" & SHOKI.A(SHOKI.CHG, 5)
        ShowPicture(Image1, SHOKI.PFLNAME)
        'バックに保存
        ax = Image1.Width
        ay = Image1.Height
        SHOKI.SKR = 10
        If ax > 720 Or ay > 540 Then
            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            zx = ax / 720
            zy = ay / 540
            If zx > zy Then
                Image1.Width = 720
                Image1.Height = CInt(ay / zx)
            Else
                Image1.Width = CInt(ax / zy)
                Image1.Height = 540
            End If
        End If
        SHOKI.GENX = Image1.Width
        SHOKI.GENY = Image1.Height 'サイズを戻す用
        Image1.Left = 0 : Image1.Top = 24
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
        ' Columns 1, 2 and 6 of the same row supply the stored point coordinates and the text
        ' shown in Text1.
        SHOKI.AX = SHOKI.A(SHOKI.CHG, 1)
        SHOKI.AY = SHOKI.A(SHOKI.CHG, 2)
        SHOKI.BNNAME = SHOKI.A(SHOKI.CHG, 4)
        SHOKI.MBN = SHOKI.A(SHOKI.CHG, 6)
        Text1.Text = SHOKI.MBN
        Text1.Enabled = True
        Me.Text = SHOKI.KENNAME & " > " & SHOKI.A(SHOKI.CHG, 4)
        pgo.Visible = False
        pback.Visible = False
        kaku.ForeColor = System.Drawing.Color.Black
        syuku.ForeColor = System.Drawing.Color.Black
        moto.ForeColor = System.Drawing.Color.Silver
        mkaku.ForeColor = System.Drawing.Color.Black
        SHOKI.HJNAME = SHOKI.PFLNAME
        ' PMT 0 lets Text1_MouseDown start point entry again.
        SHOKI.PMT = 0
        cmt.Focus()
        Exit Sub

NDTA:
        SHOKI.PFLNAME = CurDir() & "\predata\white.png"
        ShowPicture(Image1, SHOKI.PFLNAME)
        MessageBox.Show("フォルダ(" & SHOKI.KENNAME & ")に画像データがありません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Resume Next
    End Sub
	
    Private Sub moto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles moto.Click
        ' Silver marks moto as unavailable, so the click is ignored.
        If moto.ForeColor = System.Drawing.Color.Silver Then
            Exit Sub
        End If
        'バックで元画面の本体の大きさで固定
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ' Reloads HJNAME, the last picture shown, rather than PFLNAME, because the paging handlers
        ' set only HJNAME.
        ShowPicture(Image1, SHOKI.HJNAME)
        SHOKI.SKR = 10
        Image1.SizeMode = PictureBoxSizeMode.StretchImage
        Image1.Width = SHOKI.GENX
        Image1.Height = SHOKI.GENY
        VScroll4.Visible = False
        HScroll1.Visible = False
        kaku.BringToFront()
        syuku.BringToFront()
        moto.BringToFront()
        mkaku.BringToFront()
        MainMenu1.BringToFront()
        Text1.BringToFront()
        mback.BringToFront()
        pback.BringToFront()
        pgo.BringToFront()
        Image1.Left = 0 : Image1.Top = 24
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
        kaku.ForeColor = System.Drawing.Color.Black
        syuku.ForeColor = System.Drawing.Color.Black
        moto.ForeColor = System.Drawing.Color.Silver
        mkaku.ForeColor = System.Drawing.Color.Black

    End Sub
	
    Private Sub mkaku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mkaku.Click
        Dim hbx, hby As Single
        Dim ka As Short
        ' hbx and hby are the fractions of the picture's width and height under the viewport
        ' centre (360, 270). The zoomed picture is later placed so the same fraction stays at the
        ' centre.
        hbx = (360 - Image1.Left) / Image1.Width
        hby = (270 - Image1.Top) / Image1.Height

        If SHOKI.PHVD = 1 Then
            ' When PHVD is 1, the zoom only sets Image1 to 640×480 and centres it.
            Image1.Width = 640
            Image1.Height = 480
            If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
            If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
        Else
            If mkaku.ForeColor = System.Drawing.Color.Silver Then Exit Sub
            '拡大 バックデータがそのまま
            Image1.SizeMode = PictureBoxSizeMode.AutoSize
            ShowPicture(Image1, SHOKI.HJNAME)
            ' The scale grows in steps of 2 tenths from 1.2× until width or height passes 3000,
            ' with at most 100 steps. For GENX 720, the loop stops at SKR 42, where the width is
            ' 3024. If the limit is never passed, SKR ends at 210.
            For ka = 1 To 100
                SHOKI.SKR = 10 + (2 * ka)
                Image1.SizeMode = PictureBoxSizeMode.StretchImage
                Image1.Width = SHOKI.GENX * SHOKI.SKR \ 10
                Image1.Height = SHOKI.GENY * SHOKI.SKR \ 10
                If Image1.Width > 3000 Or Image1.Height > 3000 Then
                    Exit For
                End If
            Next ka
            'New-------------------------------------

            VScroll4.Visible = False
            HScroll1.Visible = False

            ' A bar is shown only on an axis where the picture is larger than Image2. Its range is
            ' the overflow, and its value keeps the same centre fraction.
            If Image1.Height > Image2.Height Then
                VScroll4.BringToFront()
                VScroll4.Visible = True
                VScroll4.Minimum = 0
                VScroll4.Maximum = Image1.Height - Image2.Height
                VScroll4.Value = (Image1.Height - Image2.Height) * hby
            End If
            If Image1.Width > Image2.Width Then
                HScroll1.BringToFront()
                HScroll1.Visible = True
                HScroll1.Minimum = 0
                HScroll1.Maximum = Image1.Width - Image2.Width
                HScroll1.Value = (Image1.Width - Image2.Width) * hbx
            End If
            '------------------------------------------------

            kaku.BringToFront()
            syuku.BringToFront()
            moto.BringToFront()
            mkaku.BringToFront()
            MainMenu1.BringToFront()
            Text1.BringToFront()
            mback.BringToFront()
            pback.BringToFront()
            pgo.BringToFront()
            ' Example: Left 0 and width 720 give hbx 0.5. At width 3024 this becomes Left = 360 -
            ' 1512 = -1152.
            Image1.Left = CInt(360 - (Image1.Width * hbx))
            Image1.Top = CInt(270 - (Image1.Height * hby))
            If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
            If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
            syuku.ForeColor = System.Drawing.Color.Black
            ' After zooming once, the zoom buttons grey out and moto becomes active, so the zoom
            ' cannot be applied twice in a row.
            kaku.ForeColor = System.Drawing.Color.Silver
            moto.ForeColor = System.Drawing.Color.Black
            mkaku.ForeColor = System.Drawing.Color.Silver

        End If

    End Sub
	
    Private Sub pgo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pgo.Click
        Dim zx, zy As Single
        Dim ax, ay As Short
        ' JF steps forward and wraps from FN back to 1. pback_Click mirrors this downward.
        SHOKI.JF = SHOKI.JF + 1
        If SHOKI.JF > SHOKI.FN Then SHOKI.JF = 1
        SHOKI.HJNAME = SHOKI.fl(SHOKI.JF)
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ShowPicture(Image1, SHOKI.HJNAME)
        'バックに保存
        ax = Image1.Width
        ay = Image1.Height
        SHOKI.SKR = 10
        If ax > 720 Or ay > 540 Then
            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            zx = ax / 720
            zy = ay / 540
            If zx > zy Then
                Image1.Width = 720
                Image1.Height = CInt(ay / zx)
            Else
                Image1.Width = CInt(ax / zy)
                Image1.Height = 540
            End If
        End If
        SHOKI.GENX = Image1.Width
        SHOKI.GENY = Image1.Height 'サイズを戻す用
        Dim hkHJ As String
        Dim dot As Integer
        ' Takes ever longer tails of the path until one starts with a backslash. For
        ' "C:\p\abc.jpg", dot 8 gives "\abc.jpg". The Mid below drops the backslash and the last
        ' four characters, leaving "abc", shown as "abc    3/10". If no backslash falls within 50
        ' characters, the last 50 characters are used.
        For dot = 5 To 50
            hkHJ = VB.Right(Trim(SHOKI.HJNAME), dot)
            If VB.Left(hkHJ, 1) = "\" Then Exit For
        Next dot
        Text1.Text = Mid(hkHJ, 2, Len(hkHJ) - 5) & "    " & CStr(SHOKI.JF) & "/" & CStr(SHOKI.FN)
        Image1.Left = 0 : Image1.Top = 24
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
        '-------------------------------------
        pfail.Visible = False
        ENDD.Visible = False
        Me.Text = SHOKI.fl(SHOKI.JF)
        Text1.Enabled = False
        Text1.Visible = True
        maph.Visible = True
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
        kaku.ForeColor = Color.Black
        mkaku.ForeColor = Color.Black
        syuku.ForeColor = Color.Black
        moto.ForeColor = Color.Silver
        pback.BringToFront()
        pgo.BringToFront()
        mback.BringToFront()
    End Sub
	
    Private Sub pback_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pback.Click
        Dim hkHJ As String
        Dim dot As Integer
        Dim zx, zy As Single
        Dim ax, ay As Short
        ' Wraps from 1 to FN, so paging backwards cycles through the list.
        SHOKI.JF = SHOKI.JF - 1
        If SHOKI.JF < 1 Then SHOKI.JF = SHOKI.FN
        SHOKI.HJNAME = SHOKI.fl(SHOKI.JF)
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ShowPicture(Image1, SHOKI.HJNAME)
        'バックに保存
        ax = Image1.Width
        ay = Image1.Height
        SHOKI.SKR = 10
        If ax > 720 Or ay > 540 Then
            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            zx = ax / 720
            zy = ay / 540
            If zx > zy Then
                Image1.Width = 720
                Image1.Height = CInt(ay / zx)
            Else
                Image1.Width = CInt(ax / zy)
                Image1.Height = 540
            End If
        End If
        SHOKI.GENX = Image1.Width
        SHOKI.GENY = Image1.Height 'サイズを戻す用
        ' Same file-name extraction as in pgo_Click: the shortest tail starting with a backslash,
        ' minus that character and the last four characters.
        For dot = 5 To 50
            hkHJ = VB.Right(Trim(SHOKI.HJNAME), dot)
            If VB.Left(hkHJ, 1) = "\" Then Exit For
        Next dot
        Text1.Text = Mid(hkHJ, 2, Len(hkHJ) - 5) & "    " & CStr(SHOKI.JF) & "/" & CStr(SHOKI.FN)
        Image1.Left = 0 : Image1.Top = 24
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
        '-------------------------------------
        pfail.Visible = False
        ENDD.Visible = False
        Me.Text = SHOKI.fl(SHOKI.JF)
        Text1.Enabled = False
        Text1.Visible = True
        maph.Visible = True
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
        kaku.ForeColor = Color.Black
        mkaku.ForeColor = Color.Black
        syuku.ForeColor = Color.Black
        moto.ForeColor = Color.Silver
        pback.BringToFront()
        pgo.BringToFront()
        mback.BringToFront()
    End Sub
	
    Private Sub glist_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles glist.SelectedIndexChanged
        Dim zx, zy As Single
        Dim ax, ay As Short
        Dim index As Short = glist.SelectedIndex
        ' A missing picture falls through to NDTA, which shows white.png and the message, and
        ' Resume Next continues the setup.
        On Error GoTo NDTA
        '画像データははない可能性もある 2004.11.7
        SHOKI.CHG = index
        ' CHG is stored before the test, so choosing index 0 leaves CHG at 0, which also hides
        ' mback in nextp_Click.
        If SHOKI.CHG = 0 Then Exit Sub
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        List1.Visible = False
        '前面へ
        mesb(index).BringToFront()
        marub(index).BringToFront()
        Image1.BringToFront()
        SHOKI.BNNAME = SHOKI.A(SHOKI.CHG, 4)
        ' Image1 stays hidden while it is loaded and resized, and is shown again once placed.
        Image1.Visible = False
        '第一ステップ　Imageデータの表示と正規化
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        SHOKI.PFLNAME = CurDir() & "\predata\" & SHOKI.KENNAME & "\" & SHOKI.A(SHOKI.CHG, 5)
        ' SVNAME keeps the folder of the chosen entry without the file name.
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        Me.Text = SHOKI.KENNAME & " > " & SHOKI.A(SHOKI.CHG, 4)
        ShowPicture(Image1, SHOKI.PFLNAME)
        'バックに保存
        ax = Image1.Width
        ay = Image1.Height
        SHOKI.SKR = 10
        If ax > 720 Or ay > 540 Then
            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            zx = ax / 720
            zy = ay / 540
            If zx > zy Then
                Image1.Width = 720
                Image1.Height = CInt(ay / zx)
            Else
                Image1.Width = CInt(ax / zy)
                Image1.Height = 540
            End If
        End If
        SHOKI.GENX = Image1.Width
        SHOKI.GENY = Image1.Height 'サイズを戻す用
        Image1.Left = 0 : Image1.Top = 24
        If Image1.Width < 720 Then Image1.Left = (Me.Width - Image1.Width) \ 2
        If Image1.Height < 540 Then Image1.Top = (580 - Image1.Height) \ 2
        SHOKI.AX = SHOKI.A(SHOKI.CHG, 1)
        SHOKI.AY = SHOKI.A(SHOKI.CHG, 2)
        SHOKI.BNNAME = SHOKI.A(SHOKI.CHG, 4)
        SHOKI.MBN = SHOKI.A(SHOKI.CHG, 6)
        Command1.Visible = False
        Command4.Visible = False
        ' PMT and PH are cleared, and Command1 and Command4 are hidden, so any point entry in
        ' progress is dropped.
        SHOKI.PMT = 0 : SHOKI.PH = 0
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
        kaku.ForeColor = Color.Black
        mkaku.ForeColor = Color.Black
        syuku.ForeColor = Color.Black
        moto.ForeColor = Color.Silver

        SHOKI.HJNAME = SHOKI.PFLNAME
        Command4.Text = "●消す"

        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Exit Sub

NDTA:
        SHOKI.PFLNAME = CurDir() & "\predata\white.png"
        ShowPicture(Image1, SHOKI.PFLNAME)
        MessageBox.Show("フォルダ(" & SHOKI.KENNAME & ")に画像データがありません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Resume Next
    End Sub
	
    Private Sub cmt_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmt.MouseMove
        ' Hovering over cmt replaces any status text, such as the coordinates from mmap_MouseDown,
        ' with JNAME.
        cmt.Text = SHOKI.JNAME
    End Sub
	
    Private Sub Text1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        Dim kaz, kk As Short
        kaz = Len(Text1.Text)
        ' One message box appears for each comma in the text. The text itself is left unchanged.
        For kk = 1 To kaz
            If Mid(Text1.Text, kk, 1) = "," Then
                MessageBox.Show("半角の「，」は使えません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Next kk
    End Sub
	
    Private Sub vgo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vgo.Click
        vgo.Visible = False
        vpause.Visible = True
        vstop.Visible = True
        ' VDOSA is 1 only after vpause_Click. Then playback resumes; otherwise the file is closed
        ' and reopened so play starts again from the beginning.
        If SHOKI.VDOSA = 1 Then
            SendString("resume """ & SHOKI.PFLNAME & """")
        Else
            SendString("close """ & SHOKI.PFLNAME & """")
            SendString("open """ & SHOKI.PFLNAME & """")
            SendString("window """ & SHOKI.PFLNAME & """ handle " & image3.Handle.ToString)
            SendString("play """ & SHOKI.PFLNAME & """")
        End If
    End Sub
	
    Private Sub vstop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vstop.Click
        SendString("stop """ & SHOKI.PFLNAME & """")
        vgo.Visible = True
        vpause.Visible = False
        vstop.Visible = False
        ' Clearing VDOSA makes the next vgo_Click reopen the file instead of resuming.
        SHOKI.VDOSA = 0
        Image1.Refresh()
    End Sub
	
    Private Sub vpause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles vpause.Click
        SendString("pause """ & SHOKI.PFLNAME & """")
        vgo.Visible = True
        vstop.Visible = True
        vpause.Visible = False
        ' This flag tells vgo_Click to resume rather than restart.
        SHOKI.VDOSA = 1
    End Sub
End Class
