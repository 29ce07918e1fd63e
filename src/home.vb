''' <summary>
''' Serves as the package's start screen. On load it lays out its panels and child controls through
''' Class1, then fills two WebBrowser controls with inline HTML: a scrolling title banner and the
''' package description. Header and footer link labels share the private Call_ methods, so either
''' row of links gives the same page. Each of these methods retitles lblcontact, and all but
''' Call_Submit swap the markup shown in wbcontact. Three links hide this form and open a new frm1,
''' abchypo or abcmutate, and four others pass a fixed web address to the shell.
''' </summary>
Public Class home
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        ' The filter string has the form description|pattern, and the pattern *.* matches every
        ' file, so any extension can be chosen despite the Text File label. ShowDialog blocks
        ' until the dialog closes, and the chosen path is left in SaveFileDialog2.FileName.
        SaveFileDialog2.Filter = "Text File|*.*"
        SaveFileDialog2.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) 
        ' Same pattern as the handler above, but for SaveFileDialog1, whose chosen path ends up in
        ' that dialog's FileName.
        SaveFileDialog1.Filter = "Text File|*.*"
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The layout calls run top-down: the form itself first, then each container before the
        ' controls placed inside it (pnlhad before lblhadtit, tlpcontact before lblcontact and
        ' pnlmain, pnlmain before wbcontact, pnlfot before tlpfooter). Placing new controls in the
        ' same parent-first order keeps the sequence consistent.
        Dim controls As New Class1
        controls.Set_Object(Me, 100, 96, 0, 0)

        ' Set_ChildObject takes the containing control by reference but names the child as a
        ' string. The compiler does not check that string, so renaming a control in the designer
        ' leaves a stale name here without any build error.
        controls.Set_ChildObject(Me, "pnlhad", 100, 18, 0, 0)
        controls.Set_ChildObject(pnlhad, "lblhadtit", 40, 10, 28, 6)

        ' Unlike the other calls, the two group boxes are passed directly with nine numbers each.
        ' The calls differ only in the second and fourth values, 35 and 24 for gbintlnk against 22
        ' and 61 for gbextlnk.
        controls.Set_Parent_n_ChildObject(gbintlnk, 13, 35, 1, 24, 8, 4, 9, 1)
        controls.Set_Parent_n_ChildObject(gbextlnk, 13, 22, 1, 61, 8, 4, 9, 1)
        controls.Set_ChildObject(Me, "wbtit", 83, 5, 16, 22)
        controls.Set_ChildObject(Me, "tlpcontact", 80, 78, 16, 28)
        controls.Set_ChildObject(tlpcontact, "lblcontact", 79, 4, 1, 1)
        controls.Set_ChildObject(tlpcontact, "pnlmain", 79, 72, 0, 0)
        controls.Set_ChildObject(pnlmain, "wbcontact", 79, 72, 0, 0)
        controls.Set_ChildObject(Me, "pnlfot", 100, 5, 0, 86)

        controls.Set_ChildObject(pnlfot, "tlpfooter", 38, 3, 31, 1)

        ' This is the same markup that Call_Home assigns, so the first screen matches the Home
        ' page. Editing one copy without the other makes the startup page differ from what the
        ' Home links show.
        wbcontact.DocumentText = "<html><body bgcolor='#ECE9D8' style='color:Black;' ><div align='justify'><h3> <b>  GenomeABC is a software package for evaluating the performance of genome assemblers. This software can be used to evaluate the performance of assemblers on real, hypothetical and mutate genomes. <br><br> This package includes three software.<br>•ABCeval  : - Software for evaluation of assembled genome.<br>•ABChypo: - Software for creation of hypothetical genome and simulated reads.<br>•ABCmutate: - Software for mutate a genome and simulated reads.<br><br>About GenomeABC<br>GenomeABC is a software package developed to benchmark genome assemblers.This software  package allows the creation of a hypothetical genome and simulated reads with desired composition of nucleotides. It allows users to create Solexa’s paired end reads and single end reads as well, from any genome. It also allows users to mutate a genome of interest by a mutation value (%) and generation of short reads from that mutated genome. In addition, this package provides a facility to evaluate the performance of a newly developed assembler, in terms of N 50 contig length, percentage of genome covered and percentage of error rate by providing reference genome and contigs.</b> </h3></div> </body></html>"
        ' The marquee with behavior ALTERNATE and scrollamount 2 makes the welcome text slide
        ' slowly back and forth across the banner.
        wbtit.DocumentText = "<html><body bgcolor='#ECE9D8' style='border:2px;font-size:30px; font-weight:bold;font-family:Monotype Corsiva; color:ForestGreen; margin-top:auto;'><marquee behavior='ALTERNATE' scrollamount='2'>Welcome in GenomeABC!!!</marquee></body></html>"

    End Sub

    Private Sub lnklblhome_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblhome.LinkClicked
        ' Header link. Its footer twin lnklblfothom calls the same method, so both always show
        ' identical content.
        Call_Home()
    End Sub

    Private Sub lnklblcontact_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblcontact.LinkClicked
        Call_Contact()
    End Sub
    Private Sub lnklblteam_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblteam.LinkClicked
        Call_Team()
    End Sub
    Private Sub lnklblsmt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblsmt.LinkClicked
        Call_Supplimentary()
    End Sub
    Private Sub lnklblhelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblhelp.LinkClicked
        Call_Help()
    End Sub

    Private Sub lnklblraghav_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblraghav.LinkClicked
        ' Process.Start with a web address hands it to the shell, which opens it in the system's
        ' default browser; the other external links below work the same way with their own
        ' addresses.
        System.Diagnostics.Process.Start("http://www.institute.example/lab/")
    End Sub

    Private Sub lnklblbic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblbic.LinkClicked
        System.Diagnostics.Process.Start("http://www.institute.example/bioinformatics/")
    End Sub

    Private Sub lnklblcrdd_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblcrdd.LinkClicked
        System.Diagnostics.Process.Start("http://www.drugdiscovery.example/")
    End Sub

    Private Sub lnklblimtech_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblimtech.LinkClicked
        System.Diagnostics.Process.Start("http://www.institute.example/")
    End Sub
    Private Sub lnklblfothom_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfothom.LinkClicked
        ' Footer counterpart of lnklblhome.
        Call_Home()
    End Sub
    ''' <summary>
    ''' Each page method follows one pattern: set the heading in lblcontact, replace
    ''' wbcontact.DocumentText, then set Visible to True. The last step matters because Call_Submit
    ''' hides wbcontact; without it, any page chosen after the submission entry would load but stay
    ''' invisible.
    ''' </summary>
    Private Sub Call_Home()
        lblcontact.Text = "About GenomeABC "
        wbcontact.DocumentText = "<html><body bgcolor='#ECE9D8' style='color:Black;' ><div align='justify'><h3> <b>  GenomeABC is a software package for evaluating the performance of genome assemblers. This software can be used to evaluate the performance of assemblers on real, hypothetical and mutate genomes. <br><br> This package includes three software.<br>•ABCeval  : - Software for evaluation of assembled genome.<br>•ABChypo: - Software for creation of hypothetical genome and simulated reads.<br>•ABCmutate: - Software for mutate a genome and simulated reads.<br><br>About GenomeABC<br>GenomeABC is a software package developed to benchmark genome assemblers.This software  package allows the creation of a hypothetical genome and simulated reads with desired composition of nucleotides. It allows users to create Solexa’s paired end reads and single end reads as well, from any genome. It also allows users to mutate a genome of interest by a mutation value (%) and generation of short reads from that mutated genome. In addition, this package provides a facility to evaluate the performance of a newly developed assembler, in terms of N 50 contig length, percentage of genome covered and percentage of error rate by providing reference genome and contigs.</b> </h3></div> </body></html>"
        wbcontact.Visible = True

    End Sub
    ''' <summary>
    ''' Only the heading changes and the browser is hidden, so the previous page's markup stays
    ''' loaded underneath. This entry is reached from the footer, while the header's lnklblsubmit
    ''' opens frm1 instead.
    ''' </summary>
    Private Sub Call_Submit()
        lblcontact.Text = "Submission Page"
        wbcontact.Visible = False
    End Sub
    Private Sub Call_Contact()
        lblcontact.Text = "Contact"
        ' The whole page is a single inline literal whose attribute values use single quotes. Any
        ' double quote added to the content must be doubled to stay inside the VB string.
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center> <table cellpadding='0' cellspacing='0' style='text-align: left'><tr><td>                  Dr. Jordan Ellis,<br/>Head & Co-ordinator, <br />Bioinformatics Center,<br />Institute of Applied Biology,<br />Sector- 1 A, Example City, India,<br /> PIN-000000<br /><br /><b>Phone:</b>+00-0000-000001,<br />&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000002<br />                <br /><b>Fax:</b>&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000003,<br />&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000004<br />                <br /><b>E-mail:</b>&nbsp;<a href='mailto:jellis@institute.example'>jellis@institute.example</a>,<br /> &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;<a href='mailto:jellis.lab@mail.example'>jellis.lab@mail.example</a>,<br /> &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;<a href='mailto:jellis.home@mail.example'>jellis.home@mail.example</a><br />                <br /> <b>Web:</b><a href=javascript:void(window.open('http://www.institute.example/lab'));> www.institute.example/lab</a> </td>        </tr>    </table>    </center> </body></html>"
        wbcontact.Visible = True
    End Sub
    Private Sub Call_Team()
        lblcontact.Text = "Who Are We?"
        ' Same shape as Call_Contact: a centred one-cell table built from br-separated lines, with
        ' the text kept entirely inside the string.
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center>  <table cellpadding='0' cellspacing='0' style='text-align:center'> <tr><td>  1- <b>Dr. Jordan Ellis</b><br />Scientist and Head<br />Bioinformatics Center<br />Institute of Applied Biology<br />Sector-1A,Example City-000000 (INDIA)<br /><a href='mailto:jellis@institute.example'>jellis@institute.example</a><br /><br />2- <b>Pat Nolan</b><br /> Junior Research Fellow<br />Bioinformatics Center<br />Institute of Applied Biology<br />Sector-1A,Example City-000000 (INDIA)<br /><a href='mailto:pnolan@institute.example'>pnolan@institute.example</a><br /><br /><br /> </tr></table></center></body></html>"
        wbcontact.Visible = True
    End Sub
    Private Sub Call_Supplimentary()
        lblcontact.Text = "Supplimentary"
        ' The page holds a single anchor; clicking it is handled by the WebBrowser control itself,
        ' not by any handler on this form.
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center>  <table cellpadding='0' cellspacing='0' style='text-align:center'><tr><td> <b>Online link of our GenomeABC server:-<br><br> <a href='http://www.drugdiscovery.example/lab/genomeabc/'>GenomeABC</a> </b>    </td> </tr></table></center></body></html>"
        wbcontact.Visible = True
    End Sub
    Private Sub Call_Help()
        lblcontact.Text = "Help"
        ' The rules this page describes are only displayed here; nothing on this form checks them.
        ' They include composition values summing to 100, a nonzero coverage, an insert length
        ' below the genome size and above the read length, and a read length no greater than the
        ' insert length.
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'> <div align='justify'><table cellpadding='0' cellspacing='0' style='text-align:left'><tr><td> <b><center> Parameters required for the creation of random genome.</center><br/><br/>1.Size of genome: - Genome size should be given in form of nucleotides.<br/> Example: - If you wish to create a genome of 6Mb then you have to give the value 6000000 in the box provided.<br/><br/>2.Composition (%):- This is the content of all nucleotides i.e. percentage composition of A, T, G and C. Total of all four values should be 100 i.e. 100%.<br/> Example:-If you want to create a genome with a (75 %), G (5%), T (5%) and C (15%) then you should provide the values 75, 5, 5 and 15 in the corresponding boxes.<br/><br/><center>Parameters required for the generation of reads.</center><br/><br/>1. Coverage value: - This is the value of coverage of sequencing.<br/> Example: - If you want to sequence the genome at 40X coverage then provide the value 40 in the box. Coverage value should not be zero.<br/><br/>2. Insert length: - Insert length is the length of that randomly generated fragment from which the reads are generated. This type of fragments is generated in the Solexa technology. Insert  length should be less than the size of genome and greater than the read size.<br/>Example:-If you want insert length of 400 then provide value 400 in the corresponding box.<br/><br/>3. Read length: - Read length is length of reads that you have to generate. Read length should not be greater that insert length as the reads it are generated by the sequencing of one end of random fragments generated of that insert length. Reads can be single end or paired end.<br/>Example:-If you want to generate reads of 36 nucleotides, then give the value 36 in the corresponding box.<br/><center>Results</center>Results will be stored in files. You have to provide the location and name of result files.After completion of running, a success massage will appear.</b></td> </tr></table></body></html>"
        wbcontact.Visible = True
    End Sub

    ''' <summary>
    ''' Footer twin of lnklblcontact.
    ''' </summary>
    Private Sub lnklblfotcnt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotcnt.LinkClicked
        Call_Contact()
    End Sub
    Private Sub lnklblfotsub_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotsub.LinkClicked
        ' The footer submission link only relabels this form and hides the browser, whereas the
        ' header link lnklblsubmit swaps to frm1.
        Call_Submit()
    End Sub

    Private Sub lnklblfottem_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfottem.LinkClicked
        ' Footer twin of lnklblteam.
        Call_Team()

    End Sub

    Private Sub lnklblfotsmy_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotsmy.LinkClicked
        ' Footer twin of lnklblsmt.
        Call_Supplimentary()
    End Sub

    Private Sub lnklblfothlp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfothlp.LinkClicked
        ' Footer twin of lnklblhelp.
        Call_Help()
    End Sub

    Private Sub lnklblsubmit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblsubmit.LinkClicked
        ' Hide, rather than Close, keeps this form's instance and its current page alive. A new
        ' frm1 is constructed on each click rather than reused.
        Me.Hide()
        Dim f = New frm1
        f.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) 
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same hide-and-open pattern as lnklblsubmit, with a fresh abchypo instance built per
        ' click.
        Me.Hide()
        Dim f As New abchypo
        f.Show()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Same pattern again, opening a new abcmutate while this form stays hidden in memory.
        Me.Hide()
        Dim f As New abcmutate
        f.Show()
    End Sub
End Class
