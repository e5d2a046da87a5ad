Imports teste_align_textbox_gunaui
Imports Xunit

' The form is shown first: a button's PerformClick does nothing on a form that was never shown.
Public Class Form1Tests

    ''' <summary>
    ''' Each test wraps the returned form in Using, so disposing it destroys the window that Show
    ''' created.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsTheGridOnPage2()
        Using form = Shown()
            ' Parent is checked, not just visibility, because moving the grid means changing which
            ' container owns it.
            Assert.Same(form.c1dockingtab_sub_page2, form.C1FlexGrid1.Parent)
            Assert.Same(form.c1dockingtab_sub_page2, form.c1dockingtab_sub.SelectedTab)
            Assert.Equal(2, form.c1dockingtab_sub.TabPages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PutGridOutPutsItBesideTheInnerTabs()
        Using form = Shown()
            ' Going by the asserts, C1Button2 reparents the grid onto the outer first page at
            ' 405,78 and removes the inner second page.
            form.C1Button2.PerformClick()

            Assert.Same(form.c1dockingtab_main_page1, form.C1FlexGrid1.Parent)
            Assert.Equal(New Point(405, 78), form.C1FlexGrid1.Location)
            ' Comparing Left with Right proves no horizontal overlap only when both are measured
            ' in the same parent's coordinates.
            Assert.True(form.C1FlexGrid1.Left >= form.c1dockingtab_sub.Right)
            Assert.False(form.c1dockingtab_sub.TabPages.Contains(form.c1dockingtab_sub_page2))
        End Using
    End Sub

    <Fact>
    Public Sub PutGridInTab2BringsItBackInSight()
        Using form = Shown()
            form.C1Button2.PerformClick()
            ' C1Button2 runs first so C1Button1 must add the removed page back, not only reselect
            ' it.
            form.C1Button1.PerformClick()

            Assert.Same(form.c1dockingtab_sub_page2, form.C1FlexGrid1.Parent)
            Assert.True(form.c1dockingtab_sub.TabPages.Contains(form.c1dockingtab_sub_page2))
            ' Grid bounds are in the page's client coordinates, so containment means no part of
            ' the grid is clipped.
            Assert.True(form.c1dockingtab_sub_page2.ClientRectangle.Contains(form.C1FlexGrid1.Bounds))
        End Using
    End Sub

End Class
