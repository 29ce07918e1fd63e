''' <summary>The info links, the Submit links and the Yes/No toggles of abchypo and abcmutate.</summary>
Public Class ToolPageTests
    Inherits Ui

    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        ' The search covers nested controls; a missing name throws on the empty result rather than
        ' returning Nothing.
        Return f.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub SubmitShowsInputPanel_InfoLinksHideIt()
        Dim headings As New Dictionary(Of String, String) From {
            {"lnklblhome", "About this software"}, {"lnklblcontact", "Contact"}, {"lnklblteam", "Who Are We?"}, {"lnklblsmt", "Supplimentary"}, {"lnklblhelp", "Help"},
            {"lnklblfothom", "About this software"}, {"lnklblfotcnt", "Contact"}, {"lnklblfottem", "Who Are We?"}, {"lnklblfotsmy", "Supplimentary"}, {"lnklblfothlp", "Help"}}
        ' Both tools use the same headings, which differ from home's.
        For Each f As Form In New Form() {New GenomeABC.abchypo, New GenomeABC.abcmutate}
            f.Show()
            Dim submit As Boolean = False
            For Each link As KeyValuePair(Of String, String) In headings
                ' Alternating picks the header and the footer Submit link in turn, so both are
                ' tested.
                submit = Not submit
                Click(CType(Find(f, If(submit, "lnklblsubmit", "lnklblfotsub")), LinkLabel))
                Assert.Equal("Submission Page", Find(f, "lblcontact").Text)
                Assert.True(Find(f, "pnlsubmit").Visible)
                Assert.False(Find(f, "wbcontact").Visible)
                Click(CType(Find(f, link.Key), LinkLabel))
                ' Trim lets the heading match whatever spaces the label text carries.
                Assert.Equal(link.Value, Find(f, "lblcontact").Text.Trim())
                Assert.False(Find(f, "pnlsubmit").Visible)
                Assert.True(Find(f, "wbcontact").Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub YesNo_ShowAndHideTheirInputs()
        Dim hypo As New GenomeABC.abchypo
        Dim mutate As New GenomeABC.abcmutate
        ' Each tuple holds the form, its Yes button, its No button, and the controls that pair
        ' shows and hides; abcmutate appears twice, once for reads and once for mutation.
        Dim toggles As New List(Of Tuple(Of Form, RadioButton, RadioButton, Control())) From {
            Tuple.Create(Of Form, RadioButton, RadioButton, Control())(hypo, hypo.RadioButton1, hypo.RadioButton2, {hypo.GroupBox2, hypo.TextBox7, hypo.TextBox8, hypo.TextBox9, hypo.TextBox10, hypo.Button3, hypo.Label6, hypo.Label7, hypo.Label8, hypo.Label10}),
            Tuple.Create(Of Form, RadioButton, RadioButton, Control())(mutate, mutate.RadioButton1, mutate.RadioButton2, {mutate.GroupBox2, mutate.TextBox3, mutate.TextBox7, mutate.TextBox8, mutate.TextBox9, mutate.Button4, mutate.Label2, mutate.Label6, mutate.Label7, mutate.Label8}),
            Tuple.Create(Of Form, RadioButton, RadioButton, Control())(mutate, mutate.RadioButton5, mutate.RadioButton6, {mutate.TextBox2, mutate.Label1})}
        For Each toggle As Tuple(Of Form, RadioButton, RadioButton, Control()) In toggles
            toggle.Item1.Show()
            ' A child reports Visible only while its parents are visible, so the form is shown and
            ' its input panel opened before the checks.
            Click(CType(Find(toggle.Item1, "lnklblsubmit"), LinkLabel))
            ' No is clicked before Yes so that each control is seen both hidden and shown.
            toggle.Item3.PerformClick()
            Assert.All(toggle.Item4, Sub(c) Assert.False(c.Visible, c.Name))
            toggle.Item2.PerformClick()
            Assert.All(toggle.Item4, Sub(c) Assert.True(c.Visible, c.Name))
        Next
    End Sub
End Class
