''' <summary>
''' The tasks of the list that a right click on a point opens, on an area of three points.
''' </summary>
Public Class PointTaskTests

    ''' <summary>
    ''' Writes area 岡山 with three points, each row holding x, y, mark type, name, picture file and
    ''' description. It opens FrmPref by clicking kencg(2), right-clicks the second marker, picks a
    ''' task by index and runs act. ENDD then closes the form so that Modal returns.
    ''' </summary>
    Private Shared Sub OnSecondPoint(ByVal h As Harness, ByVal task As Integer, ByVal act As Action(Of FrmPref))
        h.Area("岡山", "100,200,0,城,a.jpg,", "300,150,0,橋,b.jpg,", "500,400,1,港,c.jpg,")
        For Each f As String In {"a.jpg", "b.jpg", "c.jpg"}
            h.Pic("predata\岡山\" & f, 40, 30)
        Next
        Dim w As Frmgeojapan = Harness.Forms.Frmgeojapan
        w.Show()
        Harness.Modal(Of FrmPref)(Sub() Harness.Click(w.kencg(2)),
                                  Sub(p)
                                      Harness.MouseDown(p.marub(2), MouseButtons.Right)
                                      Assert.True(p.List1.Visible)
                                      ' Setting SelectedIndex alone must hide the list and start
                                      ' the task; the tests below use 0 move, 1 delete, 2 send to
                                      ' back, 3 rename and 4 mark change.
                                      p.List1.SelectedIndex = task
                                      Assert.False(p.List1.Visible)
                                      act(p)
                                      p.ENDD.PerformClick()
                                  End Sub)
    End Sub

    <Fact>
    Public Sub MoveTakesTheNextClickOnTheMapAndSavesIt()
        Using h As New Harness()
            OnSecondPoint(h, 0, Sub(p)
                                    Assert.True(p.Command1.Visible)
                                    Assert.False(p.marub(1).Visible)
                                    ' A click at (50,36) on the map is saved as (50,60), so only y
                                    ' gains 24.
                                    Harness.MouseDown(p.mmap, MouseButtons.Left, 50, 36)
                                    p.Command1.PerformClick()
                                    ' Row 0 of the file is the header, so index 2 is the second
                                    ' point.
                                    Assert.Equal("50,60,0,橋,b.jpg,", h.Rows("岡山")(2))
                                    ' The marker sits 5 pixels up and left of the saved point, the
                                    ' same offset that puts point (500,400) at (495,395).
                                    Assert.Equal(New Point(45, 55), p.marub(2).Location)
                                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteMovesTheLaterPointsUpAndSaves()
        Using h As New Harness()
            OnSecondPoint(h, 1, Sub(p)
                                    Assert.Equal({"100,200,0,城,a.jpg,", "500,400,1,港,c.jpg,"}, h.Rows("岡山").Skip(1))
                                    ' The point count in SHOKI.MSU drops from 3 to 2.
                                    Assert.Equal(2, SHOKI.MSU)
                                    Assert.Equal({"港", "港"}, {p.mesb(2).Text, p.glist.Items(2)})
                                    Assert.Equal(New Point(495, 395), p.marub(2).Location)
                                    Assert.False(p.marub(3).Visible)
                                    Assert.Equal(3, p.glist.Items.Count)
                                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SendToBackPutsThePointBehindTheOthersButAboveTheMap()
        Using h As New Harness()
            OnSecondPoint(h, 2, Sub(p)
                                    Dim z = Function(c As Control) p.Controls.GetChildIndex(c)
                                    ' A higher child index lies further back, so marker 2 is
                                    ' behind the other markers but still in front of mmap.
                                    Assert.True(z(p.marub(2)) > z(p.marub(1)) And z(p.marub(2)) > z(p.marub(3)))
                                    Assert.True(z(p.mesb(2)) > z(p.mesb(3)))
                                    Assert.True(z(p.marub(2)) < z(p.mmap) And z(p.mesb(2)) < z(p.mmap))
                                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub RenameIsLiveCantBeEmptyAndIsSaved()
        Using h As New Harness()
            OnSecondPoint(h, 3, Sub(p)
                                    Assert.True(p.nmchg.Visible)
                                    Assert.Equal("橋", p.nmchg.Text)
                                    ' An empty name disables Command1, so a blank name cannot be
                                    ' saved.
                                    p.nmchg.Text = ""
                                    Assert.False(p.Command1.Enabled)
                                    p.nmchg.Text = "石橋"
                                    ' The label follows the text box before anything is saved.
                                    Assert.Equal("石橋", p.mesb(2).Text)
                                    p.Command1.PerformClick()
                                    Assert.Equal("300,150,0,石橋,b.jpg,", h.Rows("岡山")(2))
                                    Assert.False(p.nmchg.Visible)
                                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub MarkChangeSwitchesTheTypeAndItsPlacement()
        Using h As New Harness()
            OnSecondPoint(h, 4, Sub(p)
                                    ' The mark change is written at once, without Command1,
                                    ' turning type 0 into 1.
                                    Assert.Equal("300,150,1,橋,b.jpg,", h.Rows("岡山")(2))
                                    ' Width 7 is the size of the arrow.png the harness writes.
                                    Assert.Equal(7, p.marub(2).Image.Width)
                                    ' The label moves to (307,143), 7 right of and 7 above the
                                    ' point (300,150).
                                    Assert.Equal(New Point(307, 143), p.mesb(2).Location)
                                End Sub)
        End Using
    End Sub

End Class
