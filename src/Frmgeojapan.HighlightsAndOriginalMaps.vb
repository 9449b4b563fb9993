' Lights up one prefecture at a time as the mouse moves over the map, and opens a second form for
' whichever map is picked from a list. Each of the 47 prefecture pictures shares one handler. That
' handler hides every highlight in kencg up to SHOKI.KENSU and then shows only the entry whose
' number matches the picture under the mouse. Choosing an item in ComboBox1 writes a display name,
' a map name and a save path into SHOKI. It then opens FrmPref as a modal dialog, so those fields
' already hold the new values while it is open.
Partial Class Frmgeojapan
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by all 47 prefecture pictures. Every highlight is hidden first, then only the one
    ''' matching the sender is shown, so moving from one prefecture to another leaves a single
    ''' prefecture lit.
    ''' </summary>
    Private Sub keng_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles keng1.MouseMove, keng2.MouseMove, keng3.MouseMove, keng4.MouseMove, keng5.MouseMove, keng6.MouseMove, keng7.MouseMove, keng8.MouseMove, keng9.MouseMove, keng10.MouseMove, keng11.MouseMove, keng12.MouseMove, keng13.MouseMove, keng14.MouseMove, keng15.MouseMove, keng16.MouseMove, keng17.MouseMove, keng18.MouseMove, keng19.MouseMove, keng20.MouseMove, keng21.MouseMove, keng22.MouseMove, keng23.MouseMove, keng24.MouseMove, keng25.MouseMove, keng26.MouseMove, keng27.MouseMove, keng28.MouseMove, keng29.MouseMove, keng30.MouseMove, keng31.MouseMove, keng32.MouseMove, keng33.MouseMove, keng34.MouseMove, keng35.MouseMove, keng36.MouseMove, keng37.MouseMove, keng38.MouseMove, keng39.MouseMove, keng40.MouseMove, keng41.MouseMove, keng42.MouseMove, keng43.MouseMove, keng44.MouseMove, keng45.MouseMove, keng46.MouseMove, keng47.MouseMove


        ' Int16 is enough here because the loop bound and every highlight index used below stay
        ' within 1 to 47.
        Dim i As Int16
        ' Hides highlights 1 through SHOKI.KENSU, so the previous prefecture's highlight goes off
        ' before the current one is turned on.
        For i = 1 To SHOKI.KENSU
            ' kencg is addressed from 1, matching the number in each keng control's name.
            kencg.Item(i).Visible = False
        Next
        ' Matching is done by comparing control names. CType throws InvalidCastException if the
        ' sender is not a PictureBox. A sender whose name matches no case leaves every highlight
        ' hidden.
        Select Case CType(sender, System.Windows.Forms.PictureBox).Name
            Case keng1.Name
                ' Each case maps picture N to highlight N. For example, moving over keng12 matches
                ' keng12.Name and shows kencg.Item(12).
                kencg.Item(1).Visible = True
            Case keng2.Name
                kencg.Item(2).Visible = True
            Case keng3.Name
                kencg.Item(3).Visible = True
            Case keng4.Name
                kencg.Item(4).Visible = True
            Case keng5.Name
                kencg.Item(5).Visible = True
            Case keng6.Name
                kencg.Item(6).Visible = True
            Case keng7.Name
                kencg.Item(7).Visible = True
            Case keng8.Name
                kencg.Item(8).Visible = True
            Case keng9.Name
                kencg.Item(9).Visible = True
            Case keng10.Name
                kencg.Item(10).Visible = True
            Case keng11.Name
                kencg.Item(11).Visible = True
            Case keng12.Name
                kencg.Item(12).Visible = True
            Case keng13.Name
                kencg.Item(13).Visible = True
            Case keng14.Name
                kencg.Item(14).Visible = True
            Case keng15.Name
                kencg.Item(15).Visible = True
            Case keng16.Name
                kencg.Item(16).Visible = True
            Case keng17.Name
                kencg.Item(17).Visible = True
            Case keng18.Name
                kencg.Item(18).Visible = True
            Case keng19.Name
                kencg.Item(19).Visible = True
            Case keng20.Name
                kencg.Item(20).Visible = True
            Case keng21.Name
                kencg.Item(21).Visible = True
            Case keng22.Name
                kencg.Item(22).Visible = True
            Case keng23.Name
                kencg.Item(23).Visible = True
            Case keng24.Name
                kencg.Item(24).Visible = True
            Case keng25.Name
                kencg.Item(25).Visible = True
            Case keng26.Name
                kencg.Item(26).Visible = True
            Case keng27.Name
                kencg.Item(27).Visible = True
            Case keng28.Name
                kencg.Item(28).Visible = True
            Case keng29.Name
                kencg.Item(29).Visible = True
            Case keng30.Name
                kencg.Item(30).Visible = True
            Case keng31.Name
                kencg.Item(31).Visible = True
            Case keng32.Name
                kencg.Item(32).Visible = True
            Case keng33.Name
                kencg.Item(33).Visible = True
            Case keng34.Name
                kencg.Item(34).Visible = True
            Case keng35.Name
                kencg.Item(35).Visible = True
            Case keng36.Name
                kencg.Item(36).Visible = True
            Case keng37.Name
                kencg.Item(37).Visible = True
            Case keng38.Name
                kencg.Item(38).Visible = True
            Case keng39.Name
                kencg.Item(39).Visible = True
            Case keng40.Name
                kencg.Item(40).Visible = True
            Case keng41.Name
                kencg.Item(41).Visible = True
            Case keng42.Name
                kencg.Item(42).Visible = True
            Case keng43.Name
                kencg.Item(43).Visible = True
            Case keng44.Name
                kencg.Item(44).Visible = True
            Case keng45.Name
                kencg.Item(45).Visible = True
            Case keng46.Name
                kencg.Item(46).Visible = True
            Case keng47.Name
                ' keng47 is the last case, so no highlight above 47 is ever turned on here.
                kencg.Item(47).Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' Runs on every change of selection, whether made by the user or by code.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim ninx As Int16
        ' SelectedIndex is zero-based and is -1 when nothing is selected. In that case the names
        ' below end in 0.
        ninx = ComboBox1.SelectedIndex
        ' Adding 1 turns the zero-based index into a one-based map number. Index 2 gives a number
        ' of 3.
        SHOKI.JNAME = "マップ" & CStr(ninx + 1)
        ' Continuing the example, index 2 gives "map3". SVNAME below is built from this value, so
        ' it must be set first.
        SHOKI.KENNAME = "map" & CStr(ninx + 1)
        ' CurDir returns the process's current directory, not necessarily the program's own
        ' folder. With a current directory of C:\app and index 2, the path becomes
        ' C:\app\predata\map3.
        SHOKI.SVNAME = CurDir() & "\predata\" & SHOKI.KENNAME
        ' ShowDialog blocks until FrmPref closes, so this handler does not return while the dialog
        ' is open.
        FrmPref.ShowDialog()
    End Sub
End Class
