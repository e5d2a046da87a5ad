''' <summary>
''' Two button handlers move C1FlexGrid1 between main page1 and sub page2, and show page2 in
''' c1dockingtab_sub only while it holds the grid.
''' </summary>
Public Class Form1

    Private Sub C1Button1_Click(sender As Object, e As EventArgs) Handles C1Button1.Click
        c1dockingtab_main_page1.Controls.Remove(C1FlexGrid1)
        c1dockingtab_sub.TabPages.Add(c1dockingtab_sub_page2)
        c1dockingtab_sub_page2.Controls.Add(C1FlexGrid1)

        ' Back to its designed place on Page2.
        C1FlexGrid1.Location = New Point(28, 24)

    End Sub

    Private Sub C1Button2_Click(sender As Object, e As EventArgs) Handles C1Button2.Click
        c1dockingtab_sub_page2.Controls.Remove(C1FlexGrid1)
        c1dockingtab_sub.TabPages.Remove(c1dockingtab_sub_page2)
        c1dockingtab_main_page1.Controls.Add(C1FlexGrid1)

        ' Location is relative to the new parent, so each host page gets its own coordinates for
        ' the grid.
        C1FlexGrid1.Location = New Point(405, 78)
    End Sub
End Class
