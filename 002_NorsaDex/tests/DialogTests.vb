Module DialogTests
    Public Sub ScheduleOpensWithItsSevenDayTabs()
        Dim form As New Schedule
        form.Show()
        Dim tabs = Find(Of TabControl)(form, "TabControl1")
        Same("Monday,Tuesday,Wednesday,Thursday,Friday,Saturday,Sunday", String.Join(",", tabs.TabPages.Cast(Of TabPage).Select(Function(p) p.Text)), "day tabs")
        Check(form.Icon IsNot Nothing, "icon from the resources")
    End Sub

    Public Sub InfoBoxListsTheModulesInThirteenRows()
        Dim form As New InfoBox
        form.Show()
        Dim list = Find(Of ListView)(form, "ListView1")
        Same(13, list.Items.Count, "rows")
        Same("ETH-REL4|USB-REL4|SER-REL16", String.Join("|", list.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)), "first row")
        Same("ETH-Hybrid32|USB-Hybrid32|SER-Hybrid32", String.Join("|", list.Items(12).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)), "last row")
    End Sub
End Module
