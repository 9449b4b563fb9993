Public Class AreaScreenTests

    ''' <summary>Opens 岡山 from its highlight, as a user would, and runs act inside it.</summary>
    Private Shared Sub OpenOkayama(ByVal act As Action(Of FrmPref))
        Dim w As Frmgeojapan = Harness.Forms.Frmgeojapan
        w.Show()
        Harness.MouseMove(w.keng2)
        Harness.Modal(Sub() Harness.Click(w.kencg(2)), Sub() act(Harness.Forms.FrmPref))
    End Sub

    <Fact>
    Public Sub OpeningShowsTheAreasMapPointsAndListAndNothingElse()
        Using h As New Harness()
            h.Area("岡山", "100,200,0,城,castle.jpg,天守", "300,150,1,橋,bridge.png,石橋")
            h.Area("広島", "50,60,0,島,island.jpg,")
            OpenOkayama(Sub(p)
                            Assert.Equal("岡山", p.Text)
                            Assert.StartsWith("岡山県", p.cmt.Text)
                            Assert.Equal(New Rectangle(0, 24, 720, 540), p.mmap.Bounds)
                            Assert.NotNull(p.mmap.Image)
                            Assert.Equal(New Point(95, 195), p.marub(1).Location)
                            Assert.Equal(New Point(105, 185), p.mesb(1).Location)
                            Assert.Equal(New Point(295, 145), p.marub(2).Location)
                            Assert.Equal(New Point(307, 143), p.mesb(2).Location)
                            Assert.Equal({"城", "橋"}, {p.mesb(1).Text, p.mesb(2).Text})
                            Assert.Equal(13, p.mesb(1).Height)
                            Assert.Equal({True, True, True, True}, {p.marub(1).Visible, p.mesb(1).Visible, p.marub(2).Visible, p.mesb(2).Visible})
                            Assert.Equal({"地点名", "城", "橋"}, p.glist.Items.Cast(Of String)())
                            For Each hidden As Control In {p.marub(0), p.mesb(0), p.marub(3), p.mesb(3), p.marub(50), p.List1, p.nmchg, p.Image1, p.Image2, p.image3,
                                                           p.HScroll1, p.VScroll4, p.kaku, p.syuku, p.moto, p.mkaku, p.Command1, p.mback, p.vgo, p.vstop, p.vpause, p.Text1}
                                Assert.False(hidden.Visible, hidden.Name)
                            Next
                            Assert.True(p.Command4.Visible)
                            Assert.True(p.pfail.Visible And p.nextp.Visible And Not p.maph.Visible)
                            p.ENDD.PerformClick()
                        End Sub)
            Dim w As Frmgeojapan = Harness.Forms.Frmgeojapan
            Harness.Modal(Sub() Harness.Click(w.kencg(1)),
                          Sub()
                              Dim p As FrmPref = Harness.Forms.FrmPref
                              Assert.Equal("広島", p.Text)
                              Assert.Equal("島", p.mesb(1).Text)
                              Assert.False(p.marub(2).Visible)
                              Assert.Equal(2, p.glist.Items.Count)
                              p.ENDD.PerformClick()
                          End Sub)
        End Using
    End Sub

End Class
