''' <summary>
''' Windows form that builds a random DNA sequence with a requested length and base composition,
''' writes it as a one-record FASTA-style file, and can then cut error-free single or paired reads
''' from it into a second file. Button1_Click holds the whole pipeline: it reads and checks the text
''' boxes, builds a base pool from the percentages, samples the genome from that pool, writes it,
''' and then samples fragments and writes reads, but only while RadioButton1 is checked. The save
''' dialogs should be used first, because their FileOk handlers fill the text boxes that
''' Button1_Click tests, while the writers open the dialogs' own FileName. The rest of the form is
''' navigation: link handlers swap an embedded browser page with the submission panel, open external
''' pages, or return to the home form.
''' </summary>
Public Class abchypo
    ''' <summary>
    ''' FileOk fires only after the user confirms a name, so TextBox10 stays empty until a reads
    ''' file is chosen; Button1_Click uses that emptiness to decide whether reads are written.
    ''' </summary>
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        TextBox10.Text = SaveFileDialog2.FileName
    End Sub

    ''' <summary>
    ''' Fills TextBox6, which Button1_Click checks before it writes the genome file.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        TextBox6.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The pattern matches every file name, and "Text File" is only the label shown. The
        ' ShowDialog result is ignored, so the chosen path reaches the form only through FileOk.
        SaveFileDialog2.Filter = "Text File|*.*"
        SaveFileDialog2.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveFileDialog1.Filter = "Text File|*.*"
        SaveFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unchecking also raises this event, but the If skips that case and leaves RadioButton1's
    ''' handler to show the controls again. Checking this button hides every input that only the
    ''' read simulation uses.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If (RadioButton2.Checked = True) Then
            GroupBox2.Visible = False
            TextBox10.Visible = False
            TextBox7.Visible = False
            TextBox8.Visible = False
            TextBox9.Visible = False
            Label6.Visible = False
            Label7.Visible = False
            Label8.Visible = False
            Label10.Visible = False
            Button3.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Button1_Click also tests RadioButton1.Checked to decide whether to simulate reads, so the
    ''' visible inputs match what a click will do.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If (RadioButton1.Checked = True) Then
            GroupBox2.Visible = True
            TextBox10.Visible = True
            TextBox7.Visible = True
            TextBox8.Visible = True
            TextBox9.Visible = True
            Label6.Visible = True
            Label7.Visible = True
            Label8.Visible = True
            Label10.Visible = True
            Button3.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and each failure exits with a message. All genome checks come
    ''' before anything is written, while the read checks come after the genome file is already
    ''' saved.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' A blank box leaves 0, which the check below turns into a prompt. Text that is not a
        ' whole number, such as "12.5", makes Convert.ToInt32 throw, and nothing here catches it.
        Dim genomeSize As Integer = 0
        If (TextBox16.Text = "") Then
        Else
            genomeSize = Convert.ToInt32(TextBox16.Text)
        End If

        Dim A As Double = 0
        If (TextBox14.Text = "") Then
        Else
            ' The percentages are Doubles, so text like "12.5" is accepted.
            A = Convert.ToDouble(TextBox14.Text)
        End If

        ' Blank percentages count as 0, so a base can be left out: A=50 and T=50 with G and C
        ' blank gives a genome of only A and T.
        Dim T As Double = 0
        If (TextBox13.Text = "") Then
        Else
            T = Convert.ToDouble(TextBox13.Text)
        End If

        Dim G As Double = 0
        If (TextBox12.Text = "") Then
        Else
            G = Convert.ToDouble(TextBox12.Text)
        End If

        Dim C As Double = 0
        If (TextBox11.Text = "") Then
        Else
            C = Convert.ToDouble(TextBox11.Text)
        End If

        ' The Double total is rounded into an Integer before the test against 100, so 24.6, 25, 25
        ' and 25 add to 99.6, round to 100 and pass.
        Dim Sum_A_T_G_C As Integer = A + T + G + C

        If (genomeSize = 0) Then
            MsgBox("Please submit the size of genome.")
            Exit Sub
        End If

        If (genomeSize < 0) Then
            MsgBox("This is not the correct value for size of a genome.")
            Exit Sub
        End If

        ' The test is < 0, so a zero percentage passes and simply drops that base from the pool.
        If (A < 0) Then
            MsgBox("Value of A must be greater than 0.")
            Exit Sub
        End If

        If (T < 0) Then
            MsgBox("Value of T must be greater than 0.")
            Exit Sub
        End If

        If (G < 0) Then
            MsgBox("Value of G must be greater than 0. ")
            Exit Sub
        End If

        If (C < 0) Then
            MsgBox("Value of C must be greater than 0.")
            Exit Sub
        End If

        If (Sum_A_T_G_C <> 100) Then
            MsgBox("Sum of A,T,G and C should be 100.")
            Exit Sub
        End If
        ' The genome is drawn by sampling from this pool, so the base ratio follows these counts.
        ' Each count is a Double rounded to Integer: A=25 with size 1001 gives 250.25, which
        ' becomes 250. For a genome of one or two bases every count can round to 0.
        Dim An As Integer = A * genomeSize / 100
        Dim Tn As Integer = T * genomeSize / 100
        Dim Gn As Integer = G * genomeSize / 100
        Dim Cn As Integer = C * genomeSize / 100

        ' Each loop appends one letter per count. With size 1000 and 40/10/10/40, the pool holds
        ' 400 A, 100 T, 100 G and 400 C. The order of the runs does not matter, because positions
        ' are later picked at random.
        Dim char_A As String = ""
        For i As Integer = 1 To An
            char_A = char_A + "A"
        Next
        Dim char_T As String = ""
        For i As Integer = 1 To Tn
            char_T = char_T + "T"
        Next
        Dim char_G As String = ""
        For i As Integer = 1 To Gn
            char_G = char_G + "G"
        Next
        Dim char_C As String = ""
        For i As Integer = 1 To Cn
            char_C = char_C + "C"
        Next

        Dim total_seq As String = ""
        total_seq = total_seq + char_A
        total_seq = total_seq + char_T
        total_seq = total_seq + char_G
        total_seq = total_seq + char_C
        ' The pool is empty only when every count rounds to 0. For example, size 1 with 25 each
        ' gives 0.25, which rounds to 0 for all four bases.
        If (total_seq = "") Then
            MsgBox("This is not the correct value for size of a genome.")
            Exit Sub
        End If

        ' Splitting on an empty pattern gives one single-letter string per base, plus an empty
        ' string at each end. "AATG" becomes {"", "A", "A", "T", "G", ""}, so its Length is 6.
        Dim items As String() = System.Text.RegularExpressions.Regex.Split(total_seq, "")

        Dim genome As String = ""
        ' The loop runs genomeSize times, so the genome has exactly the requested length even when
        ' the pool is shorter or longer, as with size 1001 at 25% each, which gives a pool of
        ' 1000.
        For x As Integer = 1 To genomeSize
            ' A new Random with a clock-based default seed is built on each pass, and the 10 ms
            ' pause lets the clock advance before the next one is made. The pause alone makes
            ' 10000 bases take at least 100 seconds.
            Dim r As New Random
            ' Next excludes its upper bound, so positions run from 1 to Length - 2 and land only
            ' on real letters: for "AATG" that is 1 to 4, never the two empty ends.
            Dim pos As Integer = r.Next(1, items.Length - 1)
            System.Threading.Thread.Sleep(10)
            ' items(pos) is a one-letter string, and the conversion to Char takes that letter.
            Dim nucleotide As Char = items(pos)
            genome = genome + nucleotide
        Next

        ' A blank name only shows a message and does not exit, so the read section below still
        ' runs on a genome that was never saved.
        If (TextBox6.Text = "") Then

            MsgBox("Please give a output file name.")
        Else



            ' StreamWriter creates or overwrites the file. It holds a header line and then the
            ' whole genome on a single line.
            Dim s2 As New IO.StreamWriter(SaveFileDialog1.FileName)
            s2.WriteLine(">" + "reference_genome")
            s2.WriteLine(genome)
            s2.Close()
            s2.Dispose()
            MsgBox("Genome is prepared.")
        End If

        ''''GENOME IS PREPARED HERE. 
        'BELOW THE CODE HAS BEEN WRITTEN FOR THE SIMULATION  OF SOLEXA SREADS.

        If (RadioButton1.Checked = True) Then
            ' These three values are read only in read mode, so in genome-only mode they are never
            ' parsed or checked.
            Dim coverage As Double = 0
            If (TextBox7.Text = "") Then
            Else
                coverage = Convert.ToDouble(TextBox7.Text)
            End If

            Dim insertlength As Integer = 0
            If (TextBox8.Text = "") Then
            Else
                insertlength = Convert.ToInt32(TextBox8.Text)
            End If
            Dim Readlength As Integer = 0
            If (TextBox9.Text = "") Then
            Else
                Readlength = Convert.ToInt32(TextBox9.Text)
            End If

            If (coverage = 0) Then
                MsgBox("Please give coverage value. ")
                Exit Sub
            End If

            If (coverage < 0) Then
                MsgBox("Value of coverage must be greater than 0.")
                Exit Sub
            End If

            If (insertlength = 0) Then
                MsgBox("Please give insert length value. ")
                Exit Sub
            End If
            If (insertlength < 0) Then
                MsgBox("Value of insert length must be greater than 0.")
                Exit Sub
            End If

            If (Readlength = 0) Then
                MsgBox("Please give read length value. ")
                Exit Sub
            End If
            If (Readlength < 0) Then
                MsgBox("Value of read length must be greater than 0.")
                Exit Sub
            End If

            ' An insert equal to the read length passes, and then both mates cover the same bases
            ' of the fragment.
            If (insertlength < Readlength) Then
                MsgBox("Insert length should be greater than read length.")
                Exit Sub
            End If
            ' Rejecting an insert equal to or longer than the genome keeps offset_bound at 1 or
            ' more below; an insert of genomeSize - 1 gives Next(1, 1), which returns 1.
            If (insertlength >= genomeSize) Then
                MsgBox("Insert length should be less than the size of genome.")
                Exit Sub
            End If
            ' The read type is needed only here, because it chooses between single and paired
            ' records in the loop.
            If (RadioButton3.Checked = False And RadioButton4.Checked = False) Then
                MsgBox("Please select the read type.")
                Exit Sub
            End If

            ' Coverage is a Double, so text like "2.5" is accepted. The quotient is a Double
            ' rounded to Integer.
            ' Size 10000, coverage 40 and read 100 give 4000 reads, so 8000 records in paired
            ' mode.
            Dim Totalreads As Integer = genomeSize * coverage / Readlength

            ' Declared outside the loop and overwritten on each paired pass.
            Dim fragment_end As String = ""

            ' A blank name skips the reads completely, although the genome file was already
            ' written above.
            If (TextBox10.Text = "") Then
                MsgBox("Please give a output file name for reads.")
            Else
                ' The Finally block closes the writer even if Next or Substring throws partway
                ' through, so the records written before the error are flushed to the file.
                Dim s1 As New IO.StreamWriter(SaveFileDialog2.FileName)
                Try
                    ' One generator serves every read. Unlike the genome loop, it is built once,
                    ' before the loop.
                    Dim anotherran As New Random
                    ' A Totalreads of 0 runs no passes and leaves an empty file. For example, size
                    ' 1000, coverage 0.04 and read length 100 give 0.4, which rounds to 0.
                    For u As Integer = 1 To Totalreads
                        Dim offset_bound As Integer = genomeSize - insertlength
                        ' The start falls in 1 to genomeSize - insertlength - 1, so base 0 is never
                        ' the first base of a fragment and the fragment always ends inside the genome.
                        ' With size 1000 and insert 300, starts are 1 to 699 and the last fragment
                        ' ends at index 998. Next throws if offset_bound is below 1, that is, if the
                        ' insert exceeds the genome size minus one.
                        Dim offset As Integer = anotherran.Next(1, offset_bound)

                        ' The fragment is insertlength bases starting at offset, and both mates
                        ' are cut from it.
                        Dim fragment As String = genome.Substring(offset, insertlength)

                        ' The forward read is the first Readlength bases of the fragment. Both
                        ' modes write it: under ">read" in single mode and under ">mate1" in
                        ' paired mode.
                        Dim mate_1 As String = fragment.Substring(0, Readlength)

                        If (RadioButton3.Checked = True) Then
                            s1.WriteLine(">read")
                            s1.WriteLine(mate_1)
                        End If

                        If (RadioButton4.Checked = True) Then

                            ' The other mate starts from the last Readlength bases. With insert
                            ' 300 and read 100, that is fragment positions 200 to 299.
                            fragment_end = fragment.Substring(fragment.Length - Readlength, Readlength)
                            Dim base As String = ""
                            Dim complement As String = ""


                            ' Each base is swapped for its partner. Any other character would be
                            ' dropped, but the genome contains only A, T, G and C, so complement
                            ' keeps the full read length.
                            For j As Integer = 0 To fragment_end.Length - 1
                                base = fragment_end.Substring(j, 1)

                                If (base = "A") Then
                                    complement = complement + "T"
                                ElseIf (base = "G") Then
                                    complement = complement + "C"
                                ElseIf (base = "C") Then
                                    complement = complement + "G"
                                ElseIf (base = "T") Then
                                    complement = complement + "A"

                                End If

                            Next
                            ' Reversing the complement gives the reverse complement, so it reads
                            ' the opposite strand: an end of "AAGC" becomes "TTCG" and then
                            ' "GCTT".
                            Dim mate_2 As String = StrReverse(complement)
                            ' Mate headers carry no index, so each pair is identified only by its
                            ' two adjacent records.
                            s1.WriteLine(">mate1")
                            s1.WriteLine(mate_1)
                            s1.WriteLine(">mate2")
                            s1.WriteLine(mate_2)

                        End If
                    Next
                Finally
                    s1.Close()
                    s1.Dispose()
                End Try
                MsgBox("Success!!!")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Although it is named Form1_Load, it handles this form's own Load. The layout calls pass each
    ''' container before the controls inside it: the form, then pnlhad, then lblhadtit; tlpcontact,
    ''' then pnlmain, then wbcontact and pnlsubmit.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim c As New Class1
        c.Set_Object(Me, 100, 96, 0, 0)
        c.Set_ChildObject(Me, "pnlhad", 100, 18, 0, 0)
        c.Set_ChildObject(pnlhad, "lblhadtit", 40, 10, 28, 6)
        c.Set_Parent_n_ChildObject(gbintlnk, 13, 33, 1, 24, 8, 4, 9, 1)
        c.Set_Parent_n_ChildObject(gbextlnk, 13, 22, 1, 62, 8, 4, 9, 1)
        c.Set_ChildObject(Me, "wbtit", 83, 5, 16, 22)
        c.Set_ChildObject(Me, "tlpcontact", 80, 78, 16, 28)
        c.Set_ChildObject(tlpcontact, "lblcontact", 79, 4, 1, 1)
        c.Set_ChildObject(tlpcontact, "pnlmain", 79, 72, 0, 0)
        c.Set_ChildObject(pnlmain, "wbcontact", 79, 72, 0, 0)
        c.Set_ChildObject(pnlmain, "pnlsubmit", 70, 60, 5, 5)
        c.Set_ChildObject(Me, "pnlfot", 100, 5, 0, 86)
        c.Set_ChildObject(pnlfot, "tlpfooter", 38, 3, 31, 1)
        ' This is the start-up page. Call_Home loads a similar text with one more sentence, so the
        ' Home link does not show exactly what appears at start-up.
        wbcontact.DocumentText = "<html><body bgcolor='#ECE9D8' style='color:Black;' ><div align='justify'> <b> This software can be used for generation of hypothetical/artificial genome and simulated short reads of hypothetical genome. This data (hypothetical genome and simulated short reads) is important for benchmarking of genome assembler.<br>This software will generate, Illumina type single end or paired end reads. Error free reads are generated by this software, will be the same type as produced by Illumina's Solexa technology.<br/>This software requires some parameters which are necessary for the generation of Solexa type reads.Sequencing strategy adopted in this software is same as Solexa technology.<br/>The reads generated will be error free, as the reads are generated by the fragmentation of genome and doesn’t have vector contamination.<br/>Reads can be assembled into complete genome by these genome assemblers and then the assembled genome can be aligned to the reference genome (created by this software) with the help of BLAT(Kent,2002). </b></div>  </body></html>"
        ' Fills the title browser with an animated welcome banner.
        wbtit.DocumentText = "<html><body bgcolor='#ECE9D8' style='border:2px;font-size:30px; font-weight:bold;font-family:Monotype Corsiva; color:ForestGreen; margin-top:auto;'><marquee behavior='ALTERNATE' scrollamount='2'>Welcome!!!</marquee></body></html>"


    End Sub
    ''' <summary>
    ''' Header and footer links call the same Call_ methods, so each page's content is defined in
    ''' one place.
    ''' </summary>
    Private Sub lnklblhome_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblhome.LinkClicked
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
    'EXTERNAL LINK 
    Private Sub lnklblraghav_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblraghav.LinkClicked
        ' Process.Start with a URL opens it through the shell's default handler, outside this
        ' application.
        Process.Start("http://www.institute.example/head/")
    End Sub
    Private Sub lnklblbic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblbic.LinkClicked
        Process.Start("http://www.institute.example/center/")
    End Sub
    Private Sub lnklblcrdd_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblcrdd.LinkClicked
        Process.Start("http://portal.example/")
    End Sub
    Private Sub lnklblimtech_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblimtech.LinkClicked
        Process.Start("http://www.institute.example/")
    End Sub
    'FOOTER
    Private Sub lnklblfothom_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfothom.LinkClicked
        Call_Home()
    End Sub
    ''' <summary>
    ''' Each page method sets the heading and fills wbcontact. The page methods set wbcontact and
    ''' pnlsubmit visibility as a pair, so one shows and the other is hidden.
    ''' </summary>
    Private Sub Call_Home()
        lblcontact.Text = "About this software "

        wbcontact.DocumentText = "<html><body bgcolor='#ECE9D8' style='color:Black;' ><div align='justify'> <b> This software can be used for generation of hypothetical/artificial genome and simulated short reads of hypothetical genome. This data (hypothetical genome and simulated short reads) is important for benchmarking of genome assembler.<br/> By this software, sequencing reads (Solexa type) can also be generated from that genome prepared.<br/>This software will generate, Illumina type single end or paired end reads. Error free reads are generated by this software, will be the same type as produced by Illumina's Solexa technology.<br/>This software requires some parameters which are necessary for the generation of Solexa type reads.Sequencing strategy adopted in this software is same as Solexa technology.<br/>The reads generated will be error free, as the reads are generated by the fragmentation of genome and doesn’t have vector contamination.<br/>Reads can be assembled into complete genome by these genome assemblers and then the assembled genome can be aligned to the reference genome (created by this software) with the help of BLAT(Kent,2002). </div> </body></html>"
        wbcontact.Visible = True
        pnlsubmit.Visible = False

    End Sub
    ''' <summary>
    ''' The only page that leaves the browser content as it is. It hides the browser, so the last
    ''' loaded page stays behind the submission panel.
    ''' </summary>
    Private Sub Call_Submit()
        lblcontact.Text = "Submission Page"
        wbcontact.Visible = False
        pnlsubmit.Visible = True
    End Sub

    ''' <summary>
    ''' Static page: the heading and HTML are fixed strings, and nothing on the form feeds into
    ''' them.
    ''' </summary>
    Private Sub Call_Contact()
        lblcontact.Text = "Contact"
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center> <table cellpadding='0' cellspacing='0' style='text-align: left'><tr><td>                  Dr. Jane Doe,<br/>Head & Co-ordinator, <br />Bioinformatics Center,<br />Example Institute of Technology,<br />Sector- 00 A, Sample City, Country,<br /> PIN-000000<br /><br /><b>Phone:</b>+00-0000-000000,<br />&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000001<br />                <br /><b>Fax:</b>&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000002,<br />&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000003<br />                <br /><b>E-mail:</b>&nbsp;<a href='mailto:head@institute.example'>head@institute.example</a>,<br /> &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;<a href='mailto:jane.doe@mail.example'>jane.doe@mail.example</a>,<br /> &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;<a href='mailto:jdoe@mail.example'>jdoe@mail.example</a><br />                <br /> <b>Web:</b><a href=javascript:void(window.open('http://www.institute.example/head'));> www.institute.example/head</a> </td>        </tr>    </table>    </center> </body></html>"
        wbcontact.Visible = True
        pnlsubmit.Visible = False
    End Sub
    ''' <summary>
    ''' Same pattern as Call_Contact, with a different heading and fixed HTML.
    ''' </summary>
    Private Sub Call_Team()
        lblcontact.Text = "Who Are We?"
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center>  <table cellpadding='0' cellspacing='0' style='text-align:center'> <tr><td>  1- <b>Dr. Jane Doe</b><br />Scientist and Head<br />Bioinformatics Center<br />Example Institute of Technology<br />Sector-00A,Sample City-000000 (COUNTRY)<br /><a href='mailto:head@institute.example'>head@institute.example</a><br /><br />2- <b>John Roe</b><br /> Junior Research Fellow<br />Bioinformatics Center<br />Example Institute of Technology<br />Sector-00A,Sample City-000000 (COUNTRY)<br /><a href='mailto:john.roe@institute.example'>john.roe@institute.example</a><br /><br /><br /> </tr></table></center></body></html>"
        wbcontact.Visible = True
        pnlsubmit.Visible = False
    End Sub
    ''' <summary>
    ''' Shows a fixed page with a link to an online server. Clicks on it are handled inside the
    ''' embedded browser.
    ''' </summary>
    Private Sub Call_Supplimentary()
        lblcontact.Text = "Supplimentary"
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center>  <table cellpadding='0' cellspacing='0' style='text-align:center'><tr><td> <b>Online link of our GenomeABC server:-<br><br> <a href='http://server.example/genomeabc/'>GenomeABC</a> </b>    </td> </tr></table></center></body></html>"
        wbcontact.Visible = True
        pnlsubmit.Visible = False

    End Sub
    ''' <summary>
    ''' The help text describes the same rules that Button1_Click enforces: the percentages add to
    ''' 100, coverage is not zero, and the insert is longer than the read and shorter than the
    ''' genome.
    ''' </summary>
    Private Sub Call_Help()
        lblcontact.Text = "Help"
        wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'> <div align='justify'><table cellpadding='0' cellspacing='0' style='text-align:left'><tr><td> <b><center> Parameters required for the creation of random genome.</center><br/><br/>1.Size of genome: - Genome size should be given in form of nucleotides.<br/> Example: - If you wish to create a genome of 6Mb then you have to give the value 6000000 in the box provided.<br/><br/>2.Composition (%):- This is the content of all nucleotides i.e. percentage composition of A, T, G and C. Total of all four values should be 100 i.e. 100%.<br/> Example:-If you want to create a genome with a (75 %), G (5%), T (5%) and C (15%) then you should provide the values 75, 5, 5 and 15 in the corresponding boxes.<br/><br/><center>Parameters required for the generation of reads.</center><br/><br/>1. Coverage value: - This is the value of coverage of sequencing.<br/> Example: - If you want to sequence the genome at 40X coverage then provide the value 40 in the box. Coverage value should not be zero.<br/><br/>2. Insert length: - Insert length is the length of that randomly generated fragment from which the reads are generated. This type of fragments is generated in the Solexa technology. Insert  length should be less than the size of genome and greater than the read size.<br/>Example:-If you want insert length of 400 then provide value 400 in the corresponding box.<br/><br/>3. Read length: - Read length is length of reads that you have to generate. Read length should not be greater that insert length as the reads it are generated by the sequencing of one end of random fragments generated of that insert length. Reads can be single end or paired end.<br/>Example:-If you want to generate reads of 36 nucleotides, then give the value 36 in the corresponding box.<br/><center>Results</center>Results will be stored in files. You have to provide the location and name of result files.After completion of running, a success massage will appear.</b></td> </tr></table></body></html>"
        wbcontact.Visible = True
        pnlsubmit.Visible = False
    End Sub
    Private Sub lnklblfotcnt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotcnt.LinkClicked
        Call_Contact()
    End Sub
    ''' <summary>
    ''' This footer link and lnklblsubmit both open the submission panel through Call_Submit.
    ''' </summary>
    Private Sub lnklblfotsub_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotsub.LinkClicked
        Call_Submit()
    End Sub
    Private Sub lnklblfottem_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfottem.LinkClicked
        Call_Team()
    End Sub
    Private Sub lnklblfotsmy_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotsmy.LinkClicked
        Call_Supplimentary()
    End Sub
    Private Sub lnklblfothlp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfothlp.LinkClicked
        Call_Help()
    End Sub


    Private Sub lnklblsubmit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblsubmit.LinkClicked
        Call_Submit()
    End Sub
    ''' <summary>
    ''' Hiding rather than closing keeps this form and its inputs alive, and each click builds a new
    ''' home form.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Hide()
        Dim m As New home
        m.Show()
    End Sub
End Class
