' Shows an about dialog. On load it fills a label with the running assembly's name and version,
' then builds a three-column list of device models with one row per index of three comma-split
' model lists. Each added row triggers a full recolor of the list into stripes. Link and picture
' clicks open web pages, the button closes the form, and any list selection is undone at once.
Imports System.Reflection


Public Class InfoBox
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.daltalin.example/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://www.daltalin.example/remoteapp/")
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        System.Diagnostics.Process.Start("https://play.google.com/store/apps/details?id=daltalin.app")
    End Sub

    Private Sub InfoBox_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Name and version are read from the executing assembly at run time, so they follow
        ' whatever build is running.
        Label1.Text = "Manufacturer: Daltalin®  smart switch systems" & vbNewLine & "Fileame: " & Assembly.GetExecutingAssembly.GetName.Name & ".dll" & vbNewLine & "Release Version: " & Assembly.GetExecutingAssembly.GetName.Version.ToString & vbNewLine & "Release Date: 20.01.2025 - 15:57"

        ' Split keeps empty entries. The blanks align the columns so REL models fill rows 0–4, OPT
        ' rows 6–8 and Hybrid rows 10–12 in all three arrays.
        Dim Array_ETH As String() = Split("ETH-REL4,ETH-REL8,ETH-REL16,ETH-REL32,ETH-REL64,,ETH-OPT16,ETH-OPT32,ETH-OPT64,,ETH-Hybrid8,ETH-Hybrid16,ETH-Hybrid32", ",")
        Dim Array_USB As String() = Split("USB-REL4,USB-REL16,USB-REL32,USB-REL64,,,USB-OPT16,USB-OPT32,USB-OPT64,,USB-Hybrid8,USB-Hybrid16,USB-Hybrid32,", ",")
        Dim Array_SER As String() = Split("SER-REL16,SER-REL32,SER-REL64,,,,SER-OPT16,SER-OPT32,SER-OPT64,,SER-Hybrid8,SER-Hybrid16,SER-Hybrid32,", ",")

        ' Thirteen rows, indices 0 to 12, which every array has.
        For i As Integer = 0 To 12
            AddToChart(Array_ETH(i), Array_USB(i), Array_SER(i))
        Next

    End Sub


    Private Sub AddToChart(ByVal Text1 As String, ByVal Text2 As String, ByVal Text3 As String)

        Dim lvi As ListViewItem = ListView1.Items.Add(Text1)
        lvi.SubItems.Add(Text2)
        lvi.SubItems.Add(Text3)
        ' Without this, the item's own style would override the per-subitem back colors set by
        ' SET_Color.
        lvi.UseItemStyleForSubItems = False

        ' Recolors every row, not just the new one.
        SET_Color(ListView1)
    End Sub

    Private Sub SET_Color(ByVal lvw As ListView)
        ' Even rows (0, 2, …) get light green and odd rows white. The j loop touches three
        ' subitems, so each item must already have both subitems added.
        For A As Integer = 0 To lvw.Items.Count - 1

            If A Mod 2 = 0 Then
                For j As Integer = 0 To 2
                    lvw.Items.Item(A).SubItems(j).BackColor = Color.FromArgb(237, 245, 231)
                Next
            Else
                For j As Integer = 0 To 2
                    lvw.Items.Item(A).SubItems(j).BackColor = Color.White
                Next
            End If
        Next
    End Sub

    Private Sub ListView1_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) Handles ListView1.ItemSelectionChanged

        ' Clearing the selection as soon as it is made keeps rows from staying selected.
        If e.IsSelected Then
            e.Item.Selected = False
        End If
    End Sub
End Class
