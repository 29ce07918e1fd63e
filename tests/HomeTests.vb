''' <summary>
''' Checks home: the form the application starts with and its layout, its info and Submit links, and
''' the links that open each tool and lead back.
''' </summary>
Public Class HomeTests
    Inherits Ui

    <Fact>
    Public Sub Start_OpensHomeLaidOutToTheScreen()
        Dim app As New GenomeABC.My.MyApplication
        ' The protected start-up members are reached by reflection, so the main form can be built
        ' and checked without starting the message loop.
        GetType(GenomeABC.My.MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim main As GenomeABC.home = Assert.IsType(Of GenomeABC.home)(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app))
        main.Show()
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Assert.Equal("GenomeABC", main.Text)
        Assert.Equal("About GenomeABC", main.lblcontact.Text)
        ' These are the bounds Class1.Set_Object gives for width 100, height 96, x 0 and y 0.
        Assert.Equal(New Rectangle(area.X, area.Y, area.Width, area.Height * 96 \ 100), main.Bounds)
        ' 86% of the working area's height is the top Set_ChildObject gives the footer for y 86.
        Assert.Equal(area.Height * 86 \ 100, main.pnlfot.Top)
    End Sub

    <Fact>
    Public Sub InfoLinks_SetHeadingAndPage_SubmitHidesThePage()
        Dim f As New GenomeABC.home
        f.Show()
        Dim links As New Dictionary(Of LinkLabel, String) From {
            {f.lnklblhome, "About GenomeABC "}, {f.lnklblcontact, "Contact"}, {f.lnklblteam, "Who Are We?"}, {f.lnklblsmt, "Supplimentary"}, {f.lnklblhelp, "Help"},
            {f.lnklblfothom, "About GenomeABC "}, {f.lnklblfotcnt, "Contact"}, {f.lnklblfottem, "Who Are We?"}, {f.lnklblfotsmy, "Supplimentary"}, {f.lnklblfothlp, "Help"}}
        For Each link As KeyValuePair(Of LinkLabel, String) In links
            ' The footer's Submit link resets the heading and hides the page first, so each info
            ' link is seen changing that state; header and footer links must give the same
            ' heading.
            Click(f.lnklblfotsub)
            Assert.Equal("Submission Page", f.lblcontact.Text)
            Assert.False(f.wbcontact.Visible)
            Click(link.Key)
            Assert.Equal(link.Value, f.lblcontact.Text)
            Assert.True(f.wbcontact.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ToolLinks_OpenEachTool_AndEachToolsHomeLinkOpensHome()
        Dim h As New GenomeABC.home
        h.Show()
        Dim tools As New List(Of Func(Of GenomeABC.home, Form)) From {
            Function(x) As Form
                Click(x.lnklblsubmit)
                Return Opened(Of GenomeABC.frm1)()
            End Function,
            Function(x) As Form
                Click(x.LinkLabel2)
                Return Opened(Of GenomeABC.abchypo)()
            End Function,
            Function(x) As Form
                Click(x.LinkLabel1)
                Return Opened(Of GenomeABC.abcmutate)()
            End Function}
        For Each open As Func(Of GenomeABC.home, Form) In tools
            Dim tool As Form = open(h)
            Assert.True(tool.Visible)
            Assert.False(h.Visible)
            ' The search includes nested controls; clicking the tool's LinkLabel1 must hide the
            ' tool and show a new home, not the hidden one.
            Click(CType(tool.Controls.Find("LinkLabel1", True)(0), LinkLabel))
            Assert.False(tool.Visible)
            Dim again As GenomeABC.home = Opened(Of GenomeABC.home)()
            Assert.NotSame(h, again)
            Assert.True(again.Visible)
            ' The next tool is opened from the newly shown home.
            h = again
        Next
    End Sub
End Class
