''' <summary>Class1's rules, as home, abchypo and abcmutate use them on this screen.</summary>
Public Class LayoutTests
    Inherits Ui

    <Fact>
    Public Sub PlacedControls_StayVisibleAndClickable()
        ' Only the first form of each pair is shown; the second's child order is the order the
        ' shown form's links must keep.
        For Each pair As Form() In {New Form() {New GenomeABC.home, New GenomeABC.home}, New Form() {New GenomeABC.abchypo, New GenomeABC.abchypo}, New Form() {New GenomeABC.abcmutate, New GenomeABC.abcmutate}}
            Dim f As Form = pair(0), designer As Form = pair(1)
            f.Show()
            For Each name As String In {"gbintlnk", "gbextlnk"}
                Dim group As Control = f.Controls(name)
                Dim inner As Rectangle = group.DisplayRectangle
                Dim links As List(Of Control) = group.Controls.Cast(Of Control)().OrderBy(Function(c) c.Top).ToList()
                ' Set_Parent_n_ChildObject sorts by Top before stacking rows, so the shown links
                ' must keep the unshown form's order.
                Assert.Equal(designer.Controls(name).Controls.Cast(Of Control)().OrderBy(Function(c) c.Top).Select(Function(c) c.Name), links.Select(Function(c) c.Name))
                For i As Integer = 0 To links.Count - 1
                    Assert.True(inner.Contains(links(i).Bounds), f.Name & "." & links(i).Name & " is cut off")
                    ' Rows may shrink to fit, but they must not overlap or leave the group's
                    ' display area.
                    If i > 0 Then Assert.True(links(i - 1).Bottom <= links(i).Top, f.Name & "." & links(i).Name & " overlaps")
                    Assert.Same(links(i), TopControlAt(links(i)))
                Next
            Next
            For Each link As Control In f.Controls.Find("tlpfooter", True)(0).Controls
                ' The footer is set after the page and brought to the front, so none of its links
                ' may be covered.
                Assert.Same(link, TopControlAt(link))
            Next
            ' Only forms with a submit panel have a Run button to check once that panel is shown.
            If f.Controls.Find("pnlsubmit", True).Length > 0 Then
                Click(CType(f.Controls.Find("lnklblsubmit", True)(0), LinkLabel))
                Dim run As Control = f.Controls.Find("Button1", True)(0)
                Assert.Same(run, TopControlAt(run))
            End If
        Next
    End Sub
End Class
