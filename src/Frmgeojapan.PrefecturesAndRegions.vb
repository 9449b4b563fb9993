' Runs a selection screen for Japan's prefectures and regions, where the 47 prefecture choices are
' indexed control arrays (kenna and kencg) and the seven regions are the controls op1 to op7.
' Moving the mouse over a choice swaps which images are visible so that the item under the cursor
' stands out. Clicking a choice fills the shared SHOKI fields (JNAME display text, KENNAME short
' name and SVNAME path) and then opens FrmPref as a modal dialog. SHOKI.KENSU is set on load and
' bounds every loop over the control arrays, so it must be assigned before those loops run.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Frmgeojapan
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End stops the whole application at once, so other open forms are not closed through their
    ''' normal close events.
    ''' </summary>
    Public Sub endd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ENDD.Click
        End
    End Sub

    ''' <summary>
    ''' Centers the form on the primary screen and hides the highlight image for every prefecture
    ''' before the form is shown.
    ''' </summary>
    Private Sub Frmgeojapan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Index As Short

        ' Integer division keeps the position whole. For example, a 1920-pixel screen and an
        ' 800-pixel form give Left = 560.
        Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Width) \ 2
        Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Height) \ 2

        '起動時初期表示県数の指定
        SHOKI.KENSU = 47

        ' This loop needs KENSU to be set first. Here it hides kencg(1) through kencg(47), so no
        ' prefecture starts out highlighted.
        For Index = 1 To SHOKI.KENSU
            kencg(Index).Visible = False
        Next Index
    End Sub

    ''' <summary>
    ''' Maps the clicked prefecture index (1 to 47) to a display line and a short name. The display
    ''' line holds the prefecture, its capital, and the capital's latitude and longitude. The short
    ''' name is used to build the data path.
    ''' </summary>
    Private Sub kencg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kencg.Click
        Dim Index As Short = kencg.GetIndex(eventSender)

        ' An index outside 1 to 47 matches no Case. JNAME and KENNAME then keep the values from
        ' the last selection, and SVNAME is rebuilt from that older KENNAME.
        Select Case Index
            Case 1
                SHOKI.JNAME = "広島県　　県庁所在地　広島市 (北緯34度23分  東経132度27分)"
                SHOKI.KENNAME = "広島"
            Case 2
                SHOKI.JNAME = "岡山県　　県庁所在地　岡山市 (北緯34度39分  東経133度56分)"
                SHOKI.KENNAME = "岡山"
            Case 3
                SHOKI.JNAME = "島根県　　県庁所在地　松江市 (北緯35度28分  東経133度03分)"
                SHOKI.KENNAME = "島根"
            Case 4
                SHOKI.JNAME = "山口県　　県庁所在地　山口市 (北緯34度11分  東経131度28分)"
                SHOKI.KENNAME = "山口"
            Case 5
                SHOKI.JNAME = "鳥取県　　県庁所在地　鳥取市 (北緯35度30分  東経134度14分)"
                SHOKI.KENNAME = "鳥取"

            Case 6
                SHOKI.JNAME = "愛媛県　　県庁所在地　松山市 (北緯33度50分  東経132度45分)"
                SHOKI.KENNAME = "愛媛"
            Case 7
                SHOKI.JNAME = "香川県　　県庁所在地　高松市 (北緯34度20分  東経134度02分)"
                SHOKI.KENNAME = "香川"
            Case 8
                SHOKI.JNAME = "徳島県　　県庁所在地　徳島市 (北緯34度03分  東経134度33分)"
                SHOKI.KENNAME = "徳島"
            Case 9
                SHOKI.JNAME = "高知県　　県庁所在地　高知市 (北緯33度33分  東経133度31分)"
                SHOKI.KENNAME = "高知"
            Case 10
                SHOKI.JNAME = "福岡県　　県庁所在地　福岡市 (北緯33度36分  東経130度25分)"
                SHOKI.KENNAME = "福岡"

            Case 11
                SHOKI.JNAME = "佐賀県　　県庁所在地　佐賀市 (北緯33度14分  東経130度17分)"
                SHOKI.KENNAME = "佐賀"
            Case 12
                SHOKI.JNAME = "長崎県　　県庁所在地　長崎市 (北緯32度44分  東経129度52分)"
                SHOKI.KENNAME = "長崎"
            Case 13
                SHOKI.JNAME = "熊本県　　県庁所在地　熊本市 (北緯32度47分  東経130度44分)"
                SHOKI.KENNAME = "熊本"
            Case 14
                SHOKI.JNAME = "鹿児島県　　県庁所在地　鹿児島市 (北緯31度33分  東経130度33分)"
                SHOKI.KENNAME = "鹿児島"
            Case 15
                SHOKI.JNAME = "宮崎県　　県庁所在地　宮崎市 (北緯31度54分  東経131度25分)"
                SHOKI.KENNAME = "宮崎"
            Case 16
                SHOKI.JNAME = "大分県　　県庁所在地　大分市 (北緯33度14分  東経131度36分)"
                SHOKI.KENNAME = "大分"

            Case 17
                SHOKI.JNAME = "兵庫県　　県庁所在地　神戸市 (北緯34度41分  東経135度10分)"
                SHOKI.KENNAME = "兵庫"
            Case 18
                SHOKI.JNAME = "大阪府　　府庁所在地　大阪市 (北緯34度41分  東経135度31分)"
                SHOKI.KENNAME = "大阪"
            Case 19
                SHOKI.JNAME = "奈良県　　県庁所在地　奈良市 (北緯34度41分  東経135度49分)"
                SHOKI.KENNAME = "奈良"
            Case 20
                SHOKI.JNAME = "和歌山県　　県庁所在地　和歌山市 (北緯34度13分  東経135度10分)"
                SHOKI.KENNAME = "和歌山"
            Case 21
                SHOKI.JNAME = "三重県　　県庁所在地　津市 (北緯34度43分  東経136度30分)"
                SHOKI.KENNAME = "三重"
            Case 22
                SHOKI.JNAME = "滋賀県　　県庁所在地　大津市 (北緯35度00分  東経135度52分)"
                SHOKI.KENNAME = "滋賀"
            Case 23
                SHOKI.JNAME = "京都府　　府庁所在地　京都市 (北緯35度01分  東経135度45分)"
                SHOKI.KENNAME = "京都"

            Case 24
                SHOKI.JNAME = "石川県　　県庁所在地　金沢市 (北緯36度35分  東経136度37分)"
                SHOKI.KENNAME = "石川"
            Case 25
                SHOKI.JNAME = "福井県　　県庁所在地　福井市 (北緯36度03分  東経136度13分)"
                SHOKI.KENNAME = "福井"
            Case 26
                SHOKI.JNAME = "岐阜県　　県庁所在地　岐阜市 (北緯35度23分  東経136度43分)"
                SHOKI.KENNAME = "岐阜"
            Case 27
                SHOKI.JNAME = "愛知県　　県庁所在地　名古屋市 (北緯35度10分  東経136度54分)"
                SHOKI.KENNAME = "愛知"
            Case 28
                SHOKI.JNAME = "静岡県　　県庁所在地　静岡市 (北緯34度58分  東経138度22分)"
                SHOKI.KENNAME = "静岡"

            Case 29
                SHOKI.JNAME = "長野県　　県庁所在地　長野市 (北緯36度39分  東経138度10分)"
                SHOKI.KENNAME = "長野"
            Case 30
                SHOKI.JNAME = "富山県　　県庁所在地　富山市 (北緯36度41分  東経137度12分)"
                SHOKI.KENNAME = "富山"
            Case 31
                SHOKI.JNAME = "新潟県　　県庁所在地　新潟市 (北緯37度54分  東経139度01分)"
                SHOKI.KENNAME = "新潟"
            Case 32
                SHOKI.JNAME = "山梨県　　県庁所在地　甲府市 (北緯35度39分  東経138度34分)"
                SHOKI.KENNAME = "山梨"

            Case 33
                SHOKI.JNAME = "群馬県　　県庁所在地　前橋市 (北緯36度23分  東経139度03分)"
                SHOKI.KENNAME = "群馬"
            Case 34
                SHOKI.JNAME = "埼玉県　　県庁所在地　さいたま市 (北緯35度51分  東経139度38分)"
                SHOKI.KENNAME = "埼玉"
            Case 35
                SHOKI.JNAME = "東京都　　都庁所在地　新宿区 (北緯35度41分  東経139度41分)"
                SHOKI.KENNAME = "東京"
            Case 36
                SHOKI.JNAME = "神奈川県　　県庁所在地　横浜市 (北緯35度26分  東経139度38分)"
                SHOKI.KENNAME = "神奈川"
            Case 37
                SHOKI.JNAME = "千葉県　　県庁所在地　千葉市 (北緯35度36分  東経140度07分)"
                SHOKI.KENNAME = "千葉"

            Case 38
                SHOKI.JNAME = "茨城県　　県庁所在地　水戸市 (北緯36度20分  東経140度26分)"
                SHOKI.KENNAME = "茨城"
            Case 39
                SHOKI.JNAME = "栃木県　　県庁所在地　宇都宮市 (北緯36度33分  東経139度53分)"
                SHOKI.KENNAME = "栃木"
            Case 40
                SHOKI.JNAME = "青森県　　県庁所在地　青森市 (北緯40度49分  東経140度44分)"
                SHOKI.KENNAME = "青森"
            Case 41
                SHOKI.JNAME = "秋田県　　県庁所在地　秋田市 (北緯39度43分  東経140度06分)"
                SHOKI.KENNAME = "秋田"
            Case 42
                SHOKI.JNAME = "山形県　　県庁所在地　山形市 (北緯38度14分  東経140度21分)"
                SHOKI.KENNAME = "山形"

            Case 43
                SHOKI.JNAME = "福島県　　県庁所在地　福島市 (北緯37度45分  東経140度28分)"
                SHOKI.KENNAME = "福島"
            Case 44
                SHOKI.JNAME = "宮城県　　県庁所在地　仙台市 (北緯38度16分  東経140度52分)"
                SHOKI.KENNAME = "宮城"
            Case 45
                SHOKI.JNAME = "岩手県　　県庁所在地　盛岡市 (北緯39度42分  東経141度09分)"
                SHOKI.KENNAME = "岩手"
            Case 46
                SHOKI.JNAME = "北海道　　道庁所在地　札幌市 (北緯43度03分  東経141度20分)"
                SHOKI.KENNAME = "北海道"
            Case 47
                SHOKI.JNAME = "沖縄県　　県庁所在地　那覇市 (北緯26度12分  東経127度40分)"
                SHOKI.KENNAME = "沖縄"
        End Select
        ' CurDir is read at click time, so the path follows whatever the current directory is at
        ' that moment. The path is that directory plus \predata\ plus the short name, with no
        ' extension added.
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        ' All three SHOKI fields are assigned before the modal dialog opens, and this handler does
        ' not return until FrmPref is closed.
        FrmPref.ShowDialog()

    End Sub

    ''' <summary>
    ''' Resets every prefecture to its normal image with the highlight hidden, then swaps only the
    ''' hovered one. This leaves at most one highlight showing. It also hides the region marker
    ''' opcg, so a prefecture highlight and the region marker never show together after this handler
    ''' runs.
    ''' </summary>
    Private Sub kenna_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles kenna.MouseMove
        Dim Index As Short = kenna.GetIndex(eventSender)
        Dim i As Short

        ' The full reset is used instead of tracking the previous item. Because of it, quickly
        ' moving from one prefecture to another leaves no stale highlight behind.
        For i = 1 To SHOKI.KENSU
            kenna(i).Visible = True
            kencg(i).Visible = False
        Next i

        kenna(Index).Visible = False
        kencg(Index).Visible = True
        opcg.Visible = False
    End Sub


    ''' <summary>
    ''' Each region handler sets JNAME and KENNAME to the same region name. SVNAME therefore points
    ''' to a predata entry named after the region rather than after a prefecture.
    ''' </summary>
    Private Sub op3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op3.Click
        SHOKI.JNAME = "中部地方"
        SHOKI.KENNAME = "中部地方"
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        FrmPref.ShowDialog()
    End Sub

    Private Sub op4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op4.Click
        SHOKI.JNAME = "近畿地方"
        SHOKI.KENNAME = "近畿地方"
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        FrmPref.ShowDialog()
    End Sub

    Private Sub op5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op5.Click
        SHOKI.JNAME = "中国地方"
        SHOKI.KENNAME = "中国地方"
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        FrmPref.ShowDialog()
    End Sub

    Private Sub op7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op7.Click
        SHOKI.JNAME = "九州地方"
        SHOKI.KENNAME = "九州地方"
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        FrmPref.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler follows the same assignment order as the prefecture click: the display name,
    ''' then the short name, then the path built from it, then the modal dialog.
    ''' </summary>
    Private Sub op1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op1.Click
        SHOKI.JNAME = "東北地方"
        SHOKI.KENNAME = "東北地方"
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        FrmPref.ShowDialog()
    End Sub


    ''' <summary>
    ''' The marker opcg moves to a fixed Top for each region button, stepping by 25 pixels. For op_n
    ''' the value is 53 + 25 × (n − 1); for example, op5 gives 53 + 100 = 153.
    ''' </summary>
    Private Sub op1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles op1.MouseMove
        opcg.Top = 53
        opcg.Visible = True
    End Sub

    ''' <summary>
    ''' This handler sets the Kanto region name and opens the dialog the same way as the other
    ''' region handlers.
    ''' </summary>
    Private Sub op2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op2.Click
        SHOKI.JNAME = "関東地方"
        SHOKI.KENNAME = "関東地方"
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        FrmPref.ShowDialog()
    End Sub

    ''' <summary>
    ''' Top 78 is the second step in the 25-pixel sequence that starts at 53.
    ''' </summary>
    Private Sub op2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles op2.MouseMove
        opcg.Top = 78
        opcg.Visible = True
    End Sub

    ''' <summary>
    ''' Top 103 is 53 + 2 × 25, the third region position.
    ''' </summary>
    Private Sub op3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles op3.MouseMove
        opcg.Top = 103
        opcg.Visible = True
    End Sub

    ''' <summary>
    ''' Top 128 is 53 + 3 × 25, the fourth region position.
    ''' </summary>
    Private Sub op4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles op4.MouseMove
        opcg.Top = 128
        opcg.Visible = True
    End Sub

    ''' <summary>
    ''' Top 153 is 53 + 4 × 25, the fifth region position.
    ''' </summary>
    Private Sub op5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles op5.MouseMove
        opcg.Top = 153
        opcg.Visible = True
    End Sub

    ''' <summary>
    ''' This handler sets the Shikoku region name, which gives a predata path named after that
    ''' region.
    ''' </summary>
    Private Sub op6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op6.Click
        SHOKI.JNAME = "四国地方"
        SHOKI.KENNAME = "四国地方"
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        FrmPref.ShowDialog()
    End Sub

    ''' <summary>
    ''' Top 178 is 53 + 5 × 25, the sixth region position.
    ''' </summary>
    Private Sub op6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles op6.MouseMove
        opcg.Top = 178
        opcg.Visible = True
    End Sub

    ''' <summary>
    ''' Top 203 is 53 + 6 × 25, the last of the seven region positions.
    ''' </summary>
    Private Sub op7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles op7.MouseMove
        opcg.Top = 203
        opcg.Visible = True
    End Sub


    ''' <summary>
    ''' Moving over image10 hides every prefecture highlight and the region marker, so nothing stays
    ''' highlighted once the cursor leaves the choices.
    ''' </summary>
    Private Sub image10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles image10.MouseMove
        Dim i As Short

        ' The loop runs up to KENSU, so it covers the same 47 indexes that were set up on load.
        For i = 1 To SHOKI.KENSU
            kencg(i).Visible = False
        Next i
        opcg.Visible = False
    End Sub
End Class
