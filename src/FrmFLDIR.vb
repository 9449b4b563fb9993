' Lets the user browse drives and folders, pick an image or video file, preview it in a 130x100
' box and decide whether it may be accepted, handing the choice back through shared SHOKI fields.
' SHOKI.PMT, set before the form opens, selects the mode: 0 checks the file against kdata.csv, and
' 1 also allows videos and collects the images beside the chosen one. Selecting a file fills
' SHOKI.PFLNAME, SHOKI.PTNAME and SHOKI.SVNAME and may enable COMMAND1, which closes keeping them,
' while Command2 clears the choice before closing.
Option Strict Off
Option Explicit On
Friend Class FrmFLDIR
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Closes without touching SHOKI, so whatever the last file selection left in SHOKI.PFLNAME and
	''' SHOKI.PHVD stands as the result.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles COMMAND1.Click
		Me.Close()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Clearing both before closing reports that nothing was chosen.
		SHOKI.PHVD = 0
		SHOKI.PFLNAME = ""
		Me.Close()
	End Sub
	
	Private Sub Dir1_Change(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dir1.Change
		
		' A new folder drops any earlier selection, so accepting stays off until a file is picked
		' again.
		COMMAND1.Enabled = False
		
		Text1.Text = Trim(Dir1.Path)
		File1.Path = Dir1.Path
	End Sub
	
	Private Sub Drive1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Drive1.SelectedIndexChanged
		' Setting Dir1.Path on a drive that cannot be read raises an error; the handler asks for a
		' disk, and Resume Next carries on with the line after the failing one.
		On Error GoTo L0
		Dir1.Path = Drive1.Drive
		Text1.Text = Dir1.Path
		Exit Sub
L0: 
		System.Windows.Forms.MessageBox.Show("ディスクを入れて下さい。", "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
		Resume Next
	End Sub
	
	Private Sub File1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles File1.SelectedIndexChanged
        ' fllist is replaced wholesale by the GetFiles result below, so its declared bound does
        ' not limit how many files are read.
        Static fllist(300) As String
        Static KFILE As String
        Static zdummy As String

        Text1.Text = ""
        ' The wait cursor marks a load in progress, so a selection event raised during one is
        ' ignored rather than re-entered.
        If Me.Cursor Is Cursors.WaitCursor Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
		
		COMMAND1.Enabled = False

        SHOKI.PTNAME = Trim(File1.FileName) '新は読める
        Text1.Text = Trim(Dir1.Path) & "\" & Trim(File1.FileName)
        SHOKI.SVNAME = Dir1.Path
        'ここのパスが途中で消えているがluによる
        SHOKI.PFLNAME = Trim(Text1.Text)
        SHOKI.PHVD = 0
        '動画
        If LCase(Microsoft.VisualBasic.Right(SHOKI.PFLNAME, 3)) = "wmv" Or LCase(Microsoft.VisualBasic.Right(SHOKI.PFLNAME, 3)) = "mpg" Or LCase(Microsoft.VisualBasic.Right(SHOKI.PFLNAME, 3)) = "avi" Or LCase(Microsoft.VisualBasic.Right(SHOKI.PFLNAME, 4)) = "mpeg" Then
            Image1.SizeMode = PictureBoxSizeMode.AutoSize
            ShowPicture(Image1, CurDir() & "\predata\doga.png")
            Image1.SizeMode = PictureBoxSizeMode.StretchImage
            Image1.Width = 130
            Image1.Height = 100
            If SHOKI.PMT = 1 Then
                SHOKI.PHVD = 1
                Label3.Text = "動画を再生します"
                COMMAND1.Enabled = True
            Else
                SHOKI.PFLNAME = ""
                Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(vbRed)
                Label3.Text = "これは登録できません"
            End If
            Me.Cursor = Cursors.Arrow
            Exit Sub
        End If
        '画像ファイル
        Image1.Visible = False
        ' AutoSize first lets the control take the image's natural size, which is read into w and
        ' h before switching to StretchImage for scaling.
        Image1.SizeMode = PictureBoxSizeMode.AutoSize
        ShowPicture(Image1, SHOKI.PFLNAME) '読み取る
		Dim w As Short
        w = Image1.Width
		Dim h As Short
        h = Image1.Height
        Image1.SizeMode = PictureBoxSizeMode.StretchImage

        ' Large images fit the 130x100 box by the larger ratio, e.g. 400x200 gives warix 3.08 and
        ' a 130x65 preview.
        If w > 168 Or h > 100 Then
			Dim warix As Single
			Dim wariy As Single
            warix = w / 130
            wariy = h / 100
            'w＞h    1.3:1
            If warix > wariy Then
                Image1.Width = 130
                Image1.Height = h / warix
            Else
                '2:3
                Image1.Width = w / wariy
                Image1.Height = 100
            End If

        Else
            '168,100
            Dim warix As Single
            Dim wariy As Single
            ' Smaller images take the smaller factor so one side reaches the box edge, e.g. 65x50
            ' gives 2 and 2 and a 130x100 preview, while 150x50 gives 0.87 and 2 and a 130x43
            ' preview.
            warix = 130 / w
            wariy = 100 / h
            '1：1.3
            If warix < wariy Then
                Image1.Width = 130
                Image1.Height = h * warix
            Else
                '3:2
                Image1.Width = w * wariy
                Image1.Height = 100
            End If


        End If

        Image1.Visible = True

        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(vbBlack)


        ' n becomes 1 whenever the file is refused, which keeps COMMAND1 disabled at the end.
        Dim n As Short
        n = 0
        If SHOKI.PMT = 0 Then '登録時
            ' kmap.png is refused by name in both modes.
            If Trim(File1.FileName) = "kmap.png" Then
                SHOKI.PFLNAME = ""
                n = 1
                Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(vbRed)
                Label3.Text = "これは登録できません"
            Else

                Label3.Text = "登録できます"

                ' Each kdata.csv record is read as six fields, of which the fifth is the file name
                ' compared with the selection; a match means the file is already registered. File
                ' number 1 is closed after the loop, including after Exit Do.
                FileOpen(1, CurDir() & "\predata\" & SHOKI.KENNAME & "\kdata.csv", OpenMode.Input)


                Do While Not EOF(1)

                    Input(1, zdummy)
                    Input(1, zdummy)
                    Input(1, zdummy)
                    Input(1, zdummy)
                    Input(1, KFILE)
                    Input(1, zdummy) '全部はとる
                    If Trim(KFILE) = Trim(File1.FileName) Then
                        SHOKI.PFLNAME = ""
                        n = 1
                        Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(vbRed)
                        Label3.Text = "登録済み"
                        Exit Do
                    End If


                Loop
                FileClose(1)

            End If
            '表示時
        Else
            If Trim(File1.FileName) = "kmap.png" Then
                SHOKI.PFLNAME = ""
                n = 1
                Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(vbRed)
                Label3.Text = "これは表示できません"
            Else

                Label3.Text = "表示できます"

            End If

            ' In mode 1 every file under the folder, subfolders included, is listed and then
            ' filtered down to images lying directly in File1.Path.
            fllist = System.IO.Directory.GetFiles(File1.Path, "*", System.IO.SearchOption.AllDirectories)
            SHOKI.FLSU = fllist.Length - 1
            ' SHOKI.FN is incremented before each store, so SHOKI.fl is filled from index 1 and
            ' SHOKI.FN ends as the number of images kept.
            SHOKI.FN = 0
            'fllist.Length はゼロ基
            Dim fll As Short
            For fll = 0 To SHOKI.FLSU
                ' Where the system joins paths with another separator, they get the "\" this code
                ' works with.
                fllist(fll) = Replace(fllist(fll), System.IO.Path.DirectorySeparatorChar, "\")
                If Microsoft.VisualBasic.Right(fllist(fll), 8) <> "kmap.png" Then
                    Dim i As Short
                    Dim j As Short
                    ' j ends as the position before the last backslash, the length of the folder
                    ' part: for folder C:\a, C:\a\x.jpg gives 4 and is kept, while C:\a\s\y.jpg
                    ' gives 6 and is skipped. TrimEnd lets a root such as C:\ compare as length 2.
                    For i = 1 To Len(fllist(fll))
                        If Mid(fllist(fll), i, 1) = "\" Then
                            j = i - 1
                        End If
                    Next
                    If j = Len(File1.Path.TrimEnd("\"c)) Then
                        If LCase(Microsoft.VisualBasic.Right(fllist(fll), 3)) = "jpg" Or LCase(Microsoft.VisualBasic.Right(fllist(fll), 4)) = "jpeg" Or LCase(Microsoft.VisualBasic.Right(fllist(fll), 3)) = "gif" Or LCase(Microsoft.VisualBasic.Right(fllist(fll), 3)) = "png" Or LCase(Microsoft.VisualBasic.Right(fllist(fll), 3)) = "bmp" Then
                            SHOKI.FN = SHOKI.FN + 1
                            SHOKI.fl(SHOKI.FN) = fllist(fll)
                        End If
                    End If
                End If

            Next


        End If

        If n = 0 Then
            COMMAND1.Enabled = True
        End If

        Finally
            ' The cursor goes back even when the load fails, so the guard above does not stay shut.
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub
	
	Private Sub FrmFLDIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' The dialog opens where FrmPref sits, taller in mode 1 to make room for the two radio
		' buttons.
		Me.Left = FrmPref.Left
		Me.Top = FrmPref.Top
		
		Me.Height = 300
		If SHOKI.PMT = 1 Then
			Me.Height = 400
		End If
		
		COMMAND1.Enabled = False
		' Mode 0 starts in the predata folder named by SHOKI.KENNAME; mode 1 starts instead in
		' SHOKI.SVNAME, the folder of the last selected file.
		Dir1.Path = CurDir() & "\predata\" & SHOKI.KENNAME
		RadioButton1.Visible = False
		RadioButton2.Visible = False
		RadioButton1.Checked = True
		Me.Text = "画像登録"
		File1.Pattern = "*.jpg;*.jpeg;*bmp;*.gif;*.png"
		'動画
		If SHOKI.PMT = 1 Then
			Me.Text = "画像読込"
			RadioButton1.Visible = True
			RadioButton2.Visible = True
			Dir1.Path = SHOKI.SVNAME
		End If
		File1.Path = Dir1.Path
		
		Image1.Width = 130
		Image1.Height = 100
        Image1.Image = Nothing


		Label3.ForeColor = System.Drawing.ColorTranslator.FromOle(vbBlack)
		Label3.Text = "←ファイル名をクリック"
		Label1.Text = "ファイル名 (フォルダ \predata\" & SHOKI.KENNAME & "内)"
		If SHOKI.PMT = 1 Then
			Label1.Text = "ファイル名"
		End If
		
		SHOKI.JF = 0
	End Sub
	
    ''' <summary>
    ''' Switching between images and videos changes the file filter, so the earlier preview is
    ''' dropped and accepting is disabled until a new file is picked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        File1.Pattern = "*.jpg;*.jpeg;*bmp;*.gif;*.png"
        COMMAND1.Enabled = False
        Image1.Image = Nothing
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        File1.Pattern = "*.wmv;*.mpg;*.mpeg;*.avi"
        COMMAND1.Enabled = False
        Image1.Image = Nothing
    End Sub
End Class
