''' <summary>
''' Drives the area screen end to end through the Harness: each test writes area rows as
''' "x,y,flag,name,picture,description" and picture files under predata, opens FrmPref modally from
''' the Japan map, and checks controls, saved rows and shared SHOKI counters. Every act passed to
''' Modal ends by closing the screen, with ENDD or Close, so the modal call can return and the next
''' step or test can run. The chooser steps are queued with Choose or Harness.Later before the click
''' that opens FrmFLDIR, because that click blocks until the chooser closes.
''' </summary>
Public Class AreaScreenTests

    ''' <summary>Opens 岡山 from its highlight, as a user would, and runs act inside it.</summary>
    Private Shared Sub OpenOkayama(ByVal act As Action(Of FrmPref))
        Dim w As Frmgeojapan = Harness.Forms.Frmgeojapan
        w.Show()
        Harness.MouseMove(w.keng2)
        ' The hover over keng2 comes before the click on kencg(2), and act runs while the modal
        ' FrmPref is open.
        Harness.Modal(Sub() Harness.Click(w.kencg(2)), act)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheAreasMapPointsAndListAndNothingElse()
        Using h As New Harness()
            ' Two Okayama points with different third fields let the test check both label
            ' placements; the Hiroshima area is used later through kencg(1).
            h.Area("岡山", "100,200,0,城,castle.jpg,天守", "300,150,1,橋,bridge.png,石橋")
            h.Area("広島", "50,60,0,島,island.jpg,")
            OpenOkayama(Sub(p)
                            Assert.Equal("岡山", p.Text)
                            Assert.StartsWith("岡山県", p.cmt.Text)
                            Assert.Equal(New Rectangle(0, 24, 720, 540), p.mmap.Bounds)
                            Assert.NotNull(p.mmap.Image)
                            ' The marker sits 5 pixels up and left of the stored point (100,200
                            ' gives 95,195); with flag 0 the caption sits at +5,-15, and with flag
                            ' 1 (point 300,150) at +7,-7, giving 307,143.
                            Assert.Equal(New Point(95, 195), p.marub(1).Location)
                            Assert.Equal(New Point(105, 185), p.mesb(1).Location)
                            Assert.Equal(New Point(295, 145), p.marub(2).Location)
                            Assert.Equal(New Point(307, 143), p.mesb(2).Location)
                            Assert.Equal({"城", "橋"}, {p.mesb(1).Text, p.mesb(2).Text})
                            Assert.Equal(13, p.mesb(1).Height)
                            Assert.Equal({True, True, True, True}, {p.marub(1).Visible, p.mesb(1).Visible, p.marub(2).Visible, p.mesb(2).Visible})
                            ' The list starts with the heading item 地点名, followed by one entry per
                            ' point in row order.
                            Assert.Equal({"地点名", "城", "橋"}, p.glist.Items.Cast(Of String)())
                            ' Index 0 and every index past the point count (3 and 50 here) must
                            ' stay hidden, as must the controls of the picture, zoom, video and
                            ' edit views.
                            For Each hidden As Control In {p.marub(0), p.mesb(0), p.marub(3), p.mesb(3), p.marub(50), p.List1, p.nmchg, p.Image1, p.Image2, p.image3,
                                                           p.HScroll1, p.VScroll4, p.kaku, p.syuku, p.moto, p.mkaku, p.Command1, p.mback, p.vgo, p.vstop, p.vpause, p.Text1}
                                Assert.False(hidden.Visible, hidden.Name)
                            Next
                            Assert.True(p.Command4.Visible)
                            Assert.True(p.pfail.Visible And p.nextp.Visible And Not p.maph.Visible)
                            ' Closing with ENDD ends the modal call so the second area can be
                            ' opened from the same map window.
                            p.ENDD.PerformClick()
                        End Sub)
            Dim w As Frmgeojapan = Harness.Forms.Frmgeojapan
            Harness.Modal(Of FrmPref)(Sub() Harness.Click(w.kencg(1)),
                          Sub(p)
                              Assert.Equal("広島", p.Text)
                              Assert.Equal("島", p.mesb(1).Text)
                              Assert.False(p.marub(2).Visible)
                              ' One point gives two list items: the heading plus 島.
                              Assert.Equal(2, p.glist.Items.Count)
                              p.ENDD.PerformClick()
                          End Sub)
        End Using
    End Sub

    ''' <summary>Works the chooser that the next step opens: picks each file in turn, then OK or ｷｬﾝｾﾙ.</summary>
    Private Shared Sub Choose(ByVal ok As Boolean, ByVal check As Action(Of FrmFLDIR), ParamArray files As String())
        ' The action runs once the next FrmFLDIR opens; selecting each file in turn triggers the
        ' chooser's own selection handling before check runs and OK or ｷｬﾝｾﾙ closes it.
        Harness.Later(Of FrmFLDIR)(Sub(d)
                          For Each f As String In files
                              d.File1.SelectedItem = f
                          Next
                          check(d)
                          If ok Then d.COMMAND1.PerformClick() Else d.Command2.PerformClick()
                      End Sub)
    End Sub

    <Fact>
    Public Sub RegionLabelAndOriginalMapOpenTheirOwnFolders()
        Using h As New Harness()
            h.Area("中国地方", "10,20,0,吉備,a.jpg,")
            h.Area("map3", "30,40,0,庭,b.jpg,")
            Dim w As Frmgeojapan = Harness.Forms.Frmgeojapan
            w.Show()
            Harness.Modal(Of FrmPref)(Sub() Harness.Click(w.op5),
                          Sub(p)
                              ' The region label opens a folder whose name serves as the title,
                              ' the comment and the area of its one point.
                              Assert.Equal({"中国地方", "中国地方", "吉備"}, {p.Text, p.cmt.Text, p.mesb(1).Text})
                              p.ENDD.PerformClick()
                          End Sub)
            Harness.Modal(Of FrmPref)(Sub() w.ComboBox1.SelectedIndex = 2,
                          Sub(p)
                              ' The third ComboBox entry opens the map3 folder, whose comment
                              ' reads マップ3 rather than the folder name.
                              Assert.Equal({"map3", "マップ3", "庭"}, {p.Text, p.cmt.Text, p.mesb(1).Text})
                              p.ENDD.PerformClick()
                          End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub RegisteringAPictureRefusesTheMapAndKnownFilesThenPlacesAndSavesThePoint()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,old.jpg,天守")
            h.Pic("predata\岡山\old.jpg", 20, 20)
            h.Pic("predata\岡山\castle.jpg", 400, 200)
            OpenOkayama(Sub(p)
                            ' Cancelling the chooser must leave the point count and the saved rows
                            ' unchanged; the rows hold one line ahead of the points, so one point
                            ' gives two rows.
                            Choose(False, Sub(d) Assert.True(d.COMMAND1.Enabled), "castle.jpg")
                            p.pfail.PerformClick()
                            Assert.Equal(1, SHOKI.MSU)
                            Assert.Equal(2, h.Rows("岡山").Length)

                            Choose(True, Sub(d)
                                             ' The files are listed case-insensitively sorted;
                                             ' kmap.png is refused as the area map and old.jpg
                                             ' because a point already uses it.
                                             Assert.Equal({"castle.jpg", "kmap.png", "old.jpg"}, d.File1.Items.Cast(Of String)())
                                             d.File1.SelectedItem = "kmap.png"
                                             Assert.Equal("これは登録できません", d.Label3.Text)
                                             Assert.False(d.COMMAND1.Enabled)
                                             d.File1.SelectedItem = "old.jpg"
                                             Assert.Equal("登録済み", d.Label3.Text)
                                             Assert.False(d.COMMAND1.Enabled)
                                             d.File1.SelectedItem = "castle.jpg"
                                             Assert.Equal("登録できます", d.Label3.Text)
                                             ' The 400x200 preview is fitted to a width of 130, so
                                             ' its height is 200*130/400 = 65.
                                             Assert.Equal(New Size(130, 65), d.Image1.Size)
                                         End Sub)
                            p.pfail.PerformClick()
                            ' A new point starts at 360,270, the centre of the 720x540 map, named
                            ' after the file without its extension and with a placeholder
                            ' description.
                            Assert.Equal("360,270,0,castle,castle.jpg,説明文の入力、訂正。　ここをクリック。", h.Rows("岡山")(2))
                            Assert.True(p.Command1.Visible)
                            ' mmap starts at y = 24, so a press at (100,76) on it is the map point
                            ' (100,100), which Command1 then saves.
                            Harness.MouseDown(p.mmap, MouseButtons.Left, 100, 76)
                            Assert.Contains("(100,100)", p.cmt.Text)
                            p.Command1.PerformClick()
                            Assert.Equal("100,100,0,castle,castle.jpg,説明文の入力、訂正。　ここをクリック。", h.Rows("岡山")(2))
                            Assert.Equal(New Point(95, 95), p.marub(2).Location)
                            Assert.Equal({"地点名", "城", "castle"}, p.glist.Items.Cast(Of String)())

                            h.Pic("predata\岡山\hill.png", 800, 700)
                            ' photobmp has no extension; registering it must leave pfail and ENDD
                            ' usable.
                            h.Pic("predata\岡山\photobmp", 40, 30)
                            Choose(True, Sub(d) Return, "hill.png")
                            p.pfail.PerformClick()
                            ' 800x700 is limited by the height: 540/700 gives a width of
                            ' 800*540/700 = 617.1, so 617x540.
                            Assert.Equal(New Size(617, 540), p.Image1.Size)
                            p.Command1.PerformClick()
                            Choose(True, Sub(d) Return, "photobmp")
                            p.pfail.PerformClick()
                            Assert.True(p.pfail.Enabled And p.ENDD.Enabled)
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub APointsPictureIsFittedAndAMissingOneShowsWhite()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,castle.jpg,天守", "300,150,0,橋,gone.jpg,", "500,100,0,丘,hill.png,")
            h.Pic("predata\岡山\castle.jpg", 1440, 900)
            h.Pic("predata\岡山\hill.png", 800, 700)
            OpenOkayama(Sub(p)
                            Harness.MouseDown(p.marub(1), MouseButtons.Left)
                            ' 1440x900 is limited by the width: 720/1440 gives 450 for the height.
                            Assert.Equal(New Size(720, 450), p.Image1.Size)
                            Assert.True(p.Image1.Visible)
                            Assert.Equal({"岡山 > 城", "天守"}, {p.Text, p.Text1.Text})
                            Harness.MouseDown(p.marub(3), MouseButtons.Left)
                            Assert.Equal(New Size(617, 540), p.Image1.Size)
                            p.maph.PerformClick()
                            ' AnswerMessage readies a reply for the message box that the missing
                            ' gone.jpg raises when chosen from the list.
                            Harness.AnswerMessage()
                            p.glist.SelectedIndex = 2
                            Assert.Equal({"フォルダ(岡山)に画像データがありません"}, Harness.Messages)
                            ' A picture that can't be found is shown as a 300x200 image instead.
                            Assert.Equal(New Size(300, 200), p.Image1.Image.Size)
                            ' Shrinking and re-choosing the missing point must keep the 300x200
                            ' image; the prepared answer covers the message raised on the way.
                            p.syuku.PerformClick()
                            Harness.AnswerMessage()
                            Harness.MouseDown(p.marub(2), MouseButtons.Left)
                            p.syuku.PerformClick()
                            Assert.Equal(New Size(300, 200), p.Image1.Image.Size)
                            p.maph.PerformClick()
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomStepsRestoreAndStopPast3000()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,castle.jpg,天守")
            h.Pic("predata\岡山\castle.jpg", 1440, 900)
            OpenOkayama(Sub(p)
                            Harness.MouseDown(p.mesb(1), MouseButtons.Left)
                            p.kaku.PerformClick()
                            ' One kaku step is ×1.4: 720x450 becomes 1008x630, wider than the
                            ' view, so the horizontal bar appears.
                            Assert.Equal(New Size(1008, 630), p.Image1.Size)
                            Assert.True(p.HScroll1.Visible)
                            Harness.MouseDown(p.Image1, MouseButtons.Left, 100, 100)
                            Harness.MouseMove(p.Image1, 60, 100)
                            ' Arithmetic check: -184 is half of the 288 pixels by which 1008
                            ' exceeds 720 (144), plus the 40-pixel drag to the left; the bar value
                            ' mirrors it as 184.
                            Assert.Equal(-184, p.Image1.Left)
                            Assert.Equal(184, p.HScroll1.Value)
                            p.HScroll1.Value = 100
                            ' Setting Value does not raise Scroll, so the protected OnScroll is
                            ' invoked by reflection to act as a thumb drag to 100, after which the
                            ' expected Left is -101.
                            GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.HScroll1, {New ScrollEventArgs(ScrollEventType.ThumbTrack, 100)})
                            Assert.Equal(-101, p.Image1.Left)
                            p.syuku.PerformClick()
                            Assert.Equal(New Size(720, 450), p.Image1.Size)
                            p.kaku.PerformClick()
                            ' moto returns to the fitted size whatever zoom steps came before.
                            p.moto.PerformClick()
                            Assert.Equal(New Size(720, 450), p.Image1.Size)
                            p.mkaku.PerformClick()
                            ' mkaku goes to 3024, which is 1008 × 3 and past 3000, after which
                            ' kaku is greyed to Silver.
                            Assert.Equal(3024, p.Image1.Width)
                            Assert.Equal(Color.Silver, p.kaku.ForeColor)
                            p.maph.PerformClick()
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AnEditedDescriptionIsSavedAndAHalfWidthCommaIsWarned()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,castle.jpg,天守")
            h.Pic("predata\岡山\castle.jpg", 40, 30)
            OpenOkayama(Sub(p)
                            Harness.MouseDown(p.marub(1), MouseButtons.Left)
                            Harness.MouseDown(p.Text1, MouseButtons.Left)
                            Assert.True(p.Command1.Visible)
                            p.Text1.Text = "白い城"
                            p.Command1.PerformClick()
                            ' Command1 writes the edited description into the point's row; row 1
                            ' holds the first point.
                            Assert.Equal("100,200,0,城,castle.jpg,白い城", h.Rows("岡山")(1))
                            Harness.AnswerMessage()
                            ' Typing a half-width comma, the row's field separator, raises the
                            ' warning at once.
                            p.Text1.Text = "白,黒"
                            Assert.Equal({"半角の「，」は使えません"}, Harness.Messages)
                            p.maph.PerformClick()
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOnThePictureReturnsToTheMap()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,castle.jpg,天守")
            h.Pic("predata\岡山\castle.jpg", 40, 30)
            OpenOkayama(Sub(p)
                            Harness.MouseDown(p.marub(1), MouseButtons.Left)
                            ' A double-click on the picture brings back the area map, its markers,
                            ' title and comment.
                            Harness.DoubleClick(p.Image1)
                            Assert.False(p.Image1.Visible)
                            Assert.True(p.marub(1).Visible)
                            Assert.Equal("岡山", p.Text)
                            Assert.StartsWith("岡山県", p.cmt.Text)
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PointsHideAndShowAndAHoveredCaptionTurnsYellow()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,castle.jpg,", "300,150,1,橋,bridge.png,")
            OpenOkayama(Sub(p)
                            Harness.MouseMove(p.mesb(2))
                            ' Hovering a caption or its marker makes that caption yellow and every
                            ' other caption pink.
                            Assert.Equal({Color.Pink, Color.Yellow}, {p.mesb(1).BackColor, p.mesb(2).BackColor})
                            Harness.MouseMove(p.marub(1))
                            Assert.Equal({Color.Yellow, Color.Pink}, {p.mesb(1).BackColor, p.mesb(2).BackColor})
                            ' Command4 toggles all markers and captions, and its text flips
                            ' between ●表示 and ●消す.
                            p.Command4.PerformClick()
                            Assert.Equal("●表示", p.Command4.Text)
                            Assert.False(p.marub(1).Visible Or p.mesb(2).Visible)
                            p.Command4.PerformClick()
                            Assert.Equal("●消す", p.Command4.Text)
                            Assert.True(p.marub(1).Visible And p.mesb(2).Visible)
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AnotherPictureStepsThroughItsFolderAndBack()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,a.jpg,天守")
            For Each f As String In {"a.jpg", "b.jpg", "c.png"}
                h.Pic("predata\岡山\" & f, 40, 30)
            Next
            ' Rewriting b.jpg at 800x700 replaces the 40x30 copy, so stepping to it fits it to
            ' 617x540.
            h.Pic("predata\岡山\b.jpg", 800, 700)
            OpenOkayama(Sub(p)
                            Harness.MouseDown(p.marub(1), MouseButtons.Right)
                            ' The chooser queued here opens on nextp; with a picture file it
                            ' offers 表示できます.
                            Choose(True, Sub(d) Assert.Equal("表示できます", d.Label3.Text), "b.jpg")
                            p.nextp.PerformClick()
                            Assert.Equal(New Size(617, 540), p.Image1.Size)
                            Assert.True(p.pgo.Visible And p.mback.Visible)
                            Dim seen As New List(Of String)
                            For i As Integer = 1 To 4
                                p.pgo.PerformClick()
                                seen.Add(p.Text1.Text)
                            Next
                            ' pgo walks the folder's three pictures and wraps from 3/3 back to
                            ' 1/3; each text ends in "index/count".
                            Assert.Equal({"1/3", "2/3", "3/3", "1/3"}, seen.Select(Function(t) t.Substring(t.Length - 3)))
                            ' The text is a file name, four spaces, then the position.
                            Assert.Matches("^[abc]    1/3$", seen(0))
                            Assert.Equal(3, seen.Take(3).Distinct().Count())
                            p.pback.PerformClick()
                            Assert.Equal(seen(2), p.Text1.Text)
                            p.mback.PerformClick()
                            Assert.Equal({"岡山 > 城", "天守"}, {p.Text, p.Text1.Text})
                            ' Once a.jpg is gone, returning to the point's picture raises the
                            ' no-picture message.
                            IO.File.Delete(IO.Path.Combine(h.Root, "predata", "岡山", "a.jpg"))
                            Harness.AnswerMessage()
                            Harness.Click(p.mback)
                            Assert.Equal({"フォルダ(岡山)に画像データがありません"}, Harness.Messages)
                            p.maph.PerformClick()
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub HelpFollowsTheViewAndTheCapitalLineComesBack()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,a.jpg,天守")
            h.Pic("predata\岡山\a.jpg", 40, 30)
            OpenOkayama(Sub(p)
                            ' The protected OnMouseMove of the help menu item is invoked by
                            ' reflection to simulate a hover, which writes help for the current
                            ' view into cmt.
                            Dim hover = Sub() GetType(ToolStripItem).GetMethod("OnMouseMove", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.ヘルプToolStripMenuItem, {New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)})
                            hover()
                            Assert.StartsWith("・画面をＷクリック→日本地図に戻る", p.cmt.Text)
                            Harness.MouseDown(p.marub(1), MouseButtons.Left)
                            hover()
                            Assert.StartsWith("・画像をＷクリック→岡山の地図に戻る", p.cmt.Text)
                            ' Moving over cmt restores the area's own comment line.
                            Harness.MouseMove(p.cmt)
                            Assert.StartsWith("岡山県", p.cmt.Text)
                            p.maph.PerformClick()
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingDuringAPlacementSavesThePoint()
        Using h As New Harness()
            h.Area("岡山")
            h.Pic("predata\岡山\castle.jpg", 40, 30)
            OpenOkayama(Sub(p)
                            Choose(True, Sub(d) Return, "castle.jpg")
                            p.pfail.PerformClick()
                            ' A press at (200,100) on mmap is stored as y = 124 because mmap
                            ' starts 24 pixels down.
                            Harness.MouseDown(p.mmap, MouseButtons.Left, 200, 100)
                            ' Closing the window mid-placement must still write the point to the
                            ' area's rows.
                            p.Close()
                        End Sub)
            Assert.False(Harness.Forms.FrmPref.Visible)
            Assert.StartsWith("200,124,0,castle,castle.jpg,", h.Rows("岡山")(1))
        End Using
    End Sub

    <Fact>
    Public Sub AVideoPlaysPausesStopsThroughTheDeviceAndIsRefusedForRegistering()
        Using h As New Harness()
            h.Area("岡山")
            ' Three bytes are enough for a file the chooser lists by extension; no real video
            ' content is needed.
            IO.File.WriteAllBytes(IO.Path.Combine(h.Root, "predata", "岡山", "movie.avi"), {0, 1, 2})
            IO.File.WriteAllBytes(IO.Path.Combine(h.Root, "predata", "岡山", "clip.mpeg"), {0, 1, 2})
            OpenOkayama(Sub(p)
                            Choose(False, Sub(d)
                                              ' In picture mode an .avi is refused, so cancelling
                                              ' leaves no point registered.
                                              d.File1.Pattern = "*.avi"
                                              d.File1.SelectedItem = "movie.avi"
                                              Assert.Equal("これは登録できません", d.Label3.Text)
                                              Assert.False(d.COMMAND1.Enabled)
                                          End Sub)
                            p.pfail.PerformClick()
                            Assert.Equal(0, SHOKI.MSU)

                            Choose(True, Sub(d)
                                             ' With RadioButton2 checked, both .mpeg and .avi are
                                             ' offered for playback rather than registration.
                                             d.RadioButton2.Checked = True
                                             d.File1.SelectedItem = "clip.mpeg"
                                             Assert.Equal("動画を再生します", d.Label3.Text)
                                             d.File1.SelectedItem = "movie.avi"
                                             Assert.Equal("動画を再生します", d.Label3.Text)
                                         End Sub)
                            p.nextp.PerformClick()
                            Assert.Equal("動画の再生", p.Text1.Text)
                            Assert.True(p.vpause.Visible And p.vstop.Visible And Not p.vgo.Visible)
                            ' PHVD is 1 while a video is shown and back to 0 after maph; VDOSA is
                            ' 1 when paused and 0 when stopped.
                            Assert.Equal(1, SHOKI.PHVD)
                            p.vpause.PerformClick()
                            Assert.Equal(1, SHOKI.VDOSA)
                            p.vgo.PerformClick()
                            Assert.True(p.vpause.Visible)
                            p.vstop.PerformClick()
                            Assert.Equal(0, SHOKI.VDOSA)
                            p.vgo.PerformClick()
                            Assert.True(p.vpause.Visible And p.vstop.Visible)
                            p.maph.PerformClick()
                            Assert.Equal(0, SHOKI.PHVD)
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TheChooserEntersAFolderListsItsPicturesAndWarnsOfADriveThatCantBeRead()
        Using h As New Harness()
            h.Area("岡山")
            h.Pic("predata\岡山\旅\PHOTO.JPG", 40, 30)
            h.Pic("predata\岡山\旅\note.txt.png", 40, 30)
            IO.File.WriteAllText(IO.Path.Combine(h.Root, "predata", "岡山", "旅", "note.txt"), "")
            IO.File.WriteAllText(IO.Path.Combine(h.Root, "predata", "岡山", "旅", "broken.gif"), "")
            OpenOkayama(Sub(p)
                            Harness.Later(Of FrmFLDIR)(Sub(d)
                                                           ' The last Dir1 entry is the subfolder 旅; the
                                                           ' double-click enters it and Text1 follows.
                                                           d.Dir1.SelectedIndex = d.Dir1.Items.Count - 1
                                                           Assert.EndsWith("旅", CStr(d.Dir1.SelectedItem))
                                                           Harness.DoubleClick(d.Dir1)
                                                           Assert.EndsWith("旅", d.Text1.Text)
                                                           ' note.txt fails the picture patterns, while
                                                           ' note.txt.png passes; the rest are sorted without
                                                           ' regard to case.
                                                           Assert.Equal({"broken.gif", "note.txt.png", "PHOTO.JPG"}, d.File1.Items.Cast(Of String)())
                                                           ' broken.gif is an empty file, so selecting it
                                                           ' throws instead of showing a preview.
                                                           Assert.ThrowsAny(Of Exception)(Sub() d.File1.SelectedItem = "broken.gif")
                                                           d.File1.SelectedItem = "PHOTO.JPG"
                                                           Assert.True(d.COMMAND1.Enabled)
                                                           ' Choosing a drive path that doesn't exist raises
                                                           ' ディスクを入れて下さい。 and leaves Dir1 on 旅, since the
                                                           ' DirListBox Path setter reads the folder before it
                                                           ' changes any state.
                                                           d.Drive1.Items.Add(IO.Path.Combine(h.Root, "no disk"))
                                                           Harness.AnswerMessage()
                                                           d.Drive1.SelectedIndex = d.Drive1.Items.Count - 1
                                                           Assert.Equal({"ディスクを入れて下さい。"}, Harness.Messages)
                                                           Assert.EndsWith("旅", d.Dir1.Path)
                                                           d.Command2.PerformClick()
                                                       End Sub)
                            p.nextp.PerformClick()
                            p.ENDD.PerformClick()
                        End Sub)
        End Using
    End Sub

End Class
