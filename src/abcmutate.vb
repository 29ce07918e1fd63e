''' <summary>
''' A Windows form that changes a chosen percentage of bases in a genome read from a text file,
''' writes the mutated genome to a second file and can then sample single-end or paired-end reads
''' from it into a third. The file buttons and their FileOk handlers fill text boxes that Button1
''' only tests for emptiness, while the dialogs' FileName properties supply the actual paths.
''' Radio-button handlers show or hide the mutation and read-generation inputs. Button1 runs the
''' whole job in one pass: parse inputs, load, mutate, write the genome, then build reads from the
''' seq string assembled during that write. The link labels swap the text in the info panel, open
''' web pages or switch to the home form.
''' </summary>
Public Class abcmutate
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The part before the bar is only the label shown in the dialog. The pattern *.* matches
        ' every file, so any file can be chosen whatever its extension. Button2 and Button3 use
        ' the same filter.
        SaveFileDialog2.Filter = "Text File|*.*"
        ' The return value of ShowDialog is ignored. The path reaches TextBox3 only through the
        ' FileOk handler, which runs only when the user confirms, so cancelling leaves the box as
        ' it was.
        SaveFileDialog2.ShowDialog()
    End Sub
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        ' Button1 checks TextBox3 only for being empty and opens the reads file from
        ' SaveFileDialog2.FileName, so the path typed in the box is never used.
        TextBox3.Text = SaveFileDialog2.FileName
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Button1 opens OpenFileDialog1.FileName, not the text in TextBox1. Editing the box by
        ' hand changes only the emptiness check.
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFileDialog1.Filter = "Text File|*.*"
        OpenFileDialog1.ShowDialog()
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' As with the other dialogs, the mutated genome is written to SaveFileDialog1.FileName,
        ' and TextBox6 serves only as the not-empty check.
        TextBox6.Text = SaveFileDialog1.FileName
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveFileDialog1.Filter = "Text File|*.*"
        SaveFileDialog1.ShowDialog()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' CheckedChanged fires on the button that loses its check as well as the one that gains
        ' it. The test makes only the newly selected button change the layout.
        If (RadioButton2.Checked = True) Then
            ' Hiding the read-generation inputs keeps their contents. Button1 decides whether to
            ' make reads from RadioButton1.Checked, not from visibility, so hidden values are
            ' simply not used.
            Me.GroupBox2.Visible = False
            Me.TextBox3.Visible = False
            Me.TextBox7.Visible = False
            Me.TextBox8.Visible = False
            Me.TextBox9.Visible = False
            Me.Button4.Visible = False
            Me.Label2.Visible = False
            Me.Label6.Visible = False
            Me.Label7.Visible = False
            Me.Label8.Visible = False
        End If
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If (RadioButton1.Checked = True) Then
            ' Shows the same set of controls that RadioButton2 hides, so the two handlers must be
            ' kept in step when a control is added.
            Me.GroupBox2.Visible = True
            Me.TextBox3.Visible = True
            Me.TextBox7.Visible = True
            Me.TextBox8.Visible = True
            Me.TextBox9.Visible = True
            Me.Button4.Visible = True
            Me.Label2.Visible = True
            Me.Label6.Visible = True
            Me.Label7.Visible = True
            Me.Label8.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Hiding the box does not clear it. Button1 skips TextBox2 while No is checked, so a value
    ''' typed earlier is applied again only if Yes is chosen.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If (RadioButton6.Checked = True) Then
            Me.TextBox2.Visible = False
            Me.Label1.Visible = False
        End If
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If (RadioButton5.Checked = True) Then
            ' Shows the mutation-value box again. Any value left in it from before is used by the
            ' next Button1 click.
            Me.TextBox2.Visible = True
            Me.Label1.Visible = True
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The value stays 0 when the box is empty or No is selected. mutation_count is then 0,
        ' both mutation loops are skipped and the genome is written out unchanged.
        Dim mutation_value As Integer = 0
        If TextBox2.Text <> "" And RadioButton6.Checked = False Then
            ' Convert.ToInt32 throws FormatException on text that is not a whole number, such as
            ' "2.5" or "abc", and nothing here catches it.
            mutation_value = Convert.ToInt32(TextBox2.Text)
            If (mutation_value < 0) Then
                MsgBox("Mutation Value can not be negative.")
                Exit Sub
            End If
        End If
        ' The input check comes after the mutation value is parsed, so a bad mutation value is
        ' reported before a missing file.
        If TextBox1.Text = "" Then
            MsgBox("Please select input file.")
            Exit Sub
        End If
        Dim oReadr As StreamReader
        oReadr = New StreamReader(OpenFileDialog1.FileName)
        Dim strline As String = ""
        Dim BigString As String = ""
        ' Peek returns -1 at end of stream. Lines starting with ">" are dropped as headers. All
        ' other lines are joined without line breaks, so a file with several records becomes one
        ' continuous sequence.
        While oReadr.Peek <> -1
            strline = oReadr.ReadLine()
            If strline.StartsWith(">") Then
            Else
                BigString = BigString + strline
            End If
        End While
        oReadr.Close()
        Dim strArr() As String
        Dim count As Integer
        ' Splitting on an empty pattern yields one element per character with an empty string at
        ' each end. For example, "ACGT" gives "", "A", "C", "G", "T", "". Characters therefore sit
        ' at indexes 1 to count.
        strArr = System.Text.RegularExpressions.Regex.Split(BigString, "")
        ' Subtracting the two empty end elements leaves the number of characters. For "ACGT", 6 -
        ' 2 = 4.
        count = strArr.Length - 2
        Dim nucleotides As String() = { _
            "A", _
            "T", _
            "G", _
            "C"}
        Dim num As Integer = nucleotides.Length
        ' The division yields a Double, and the implicit conversion to Integer rounds to the
        ' nearest even number on a tie. With count 1000 and value 5 the result is 50. With count
        ' 50 and value 5, 2.5 becomes 2; with count 30, 1.5 becomes 2. A value above 100 asks for
        ' more mutations than there are bases.
        Dim mutation_count As Integer = count * mutation_value / 100
        ' VB bounds are inclusive, so these arrays have mutation_count + 1 slots. Slot 0 is never
        ' filled or used as a target.
        Dim index(mutation_count) As Integer
        Dim nucl(mutation_count) As String
        ' One position and one replacement base are drawn per mutation, so mutation_count mutations
        ' means mutation_count rounds of draws.
        For i As Integer = 1 To mutation_count
            ' A new Random is built on every pass. Its default seed comes from the system clock,
            ' so the pauses after each draw let the clock move on before the next Random object is
            ' created.
            Dim r As New Random()
            ' Random.Next excludes its upper bound, so m runs from 1 to count: any base can be
            ' picked.
            Dim m As Integer = r.Next(1, count + 1)
            System.Threading.Thread.Sleep(10)
            Dim n As New Random()
            ' The new base is drawn from all four, so it can equal the original one. The same
            ' position can also be drawn more than once. Either way, fewer than mutation_count bases
            ' may actually change.
            Dim pos As Integer = n.Next(0, num)
            System.Threading.Thread.Sleep(10)
            ' index and nucl are filled at the same slot, but the sort below reorders only index.
            index(i) = m
            nucl(i) = nucleotides(pos)
        Next i
        ' The whole array is sorted, including slot 0 which holds 0. Every drawn position is at
        ' least 1, so the 0 stays in slot 0 and slots 1 to mutation_count still hold all the drawn
        ' positions. After sorting, a position is paired with a base from a different draw; both
        ' are random, so each position still receives a random base.
        Array.Sort(index)
        ' Slot 0 is skipped here as well.
        For j As Integer = 1 To mutation_count
            ' Each target is a one-character element from 1 to count, so the empty end elements
            ' are never touched. When a position appears twice, the later j overwrites the earlier
            ' base.
            strArr(index(j)) = nucl(j)
        Next j
        Dim seq As String = ""
        ' The output name is checked only after the mutation work is done. If it is empty, that
        ' work is discarded and no file is written.
        If TextBox6.Text = "" Then
            MsgBox("Please select the name of output file.")
            Exit Sub
        Else
            ' The StreamWriter creates the file or overwrites an existing one at that path.
            Dim objWriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)
            ' The header line ends with a line break, but the bases are written with Write, so the
            ' whole genome follows as one unbroken line with no trailing line break.
            objWriter.WriteLine(">new_genome")
            ' The loop covers the empty end elements too, which add nothing. seq therefore holds
            ' exactly count characters, indexed from 0, and it is the only source the read
            ' generator uses.
            For k As Integer = 0 To strArr.Length - 1
                objWriter.Write(strArr(k))
                seq = seq + strArr(k)
            Next k
            MsgBox("New Genome Created.")
            objWriter.Close()
            objWriter.Dispose()
        End If
        ' Reads are made only when RadioButton1 is selected. If neither RadioButton1 nor
        ' RadioButton2 is checked, this step is skipped silently.
        If (RadioButton1.Checked = True) Then
            ' An empty box leaves 0, which the checks below treat as a missing value rather than
            ' an invalid one.
            Dim coverage As Double = 0
            If TextBox7.Text <> "" Then
                ' Coverage is a Double, so text like "2.5" is accepted.
                coverage = Convert.ToDouble(Me.TextBox7.Text)
            End If
            Dim insert_length As Integer = 0
            If TextBox8.Text <> "" Then
                ' Unlike coverage, the lengths must be whole numbers. Convert.ToInt32 throws on
                ' text such as "36.5".
                insert_length = Convert.ToInt32(Me.TextBox8.Text)
            End If
            Dim read_length As Integer = 0
            If TextBox9.Text <> "" Then
                read_length = Convert.ToInt32(Me.TextBox9.Text)
            End If
            ' The order of the checks decides which message appears: first a missing or negative
            ' value for each field, then how the fields relate. For example, coverage 40, insert
            ' length 400 and read length 36 on a 1000-base genome pass every check.
            If (coverage = 0) Then
                MsgBox("Please give coverage value. ")
                Exit Sub
            End If
            If (coverage < 0) Then
                MsgBox("Value of coverage must be greater than 0.")
                Exit Sub
            End If
            If (insert_length = 0) Then
                MsgBox("Please give insert length value. ")
                Exit Sub
            End If
            If (insert_length < 0) Then
                MsgBox("Value of insert length must be greater than 0.")
                Exit Sub
            End If
            If (read_length = 0) Then
                MsgBox("Please give read length value. ")
                Exit Sub
            End If
            If (read_length < 0) Then
                MsgBox("Value of read length must be greater than 0.")
                Exit Sub
            End If
            ' An insert length equal to the read length is allowed. In that case mate 1 and the
            ' stretch used for mate 2 are the same whole fragment.
            If (insert_length < read_length) Then
                MsgBox("Insert length should be greater than read length")
                Exit Sub
            End If
            ' Requiring the insert to be shorter than count keeps offset_bound below at 1 or more.
            If (insert_length >= count) Then
                MsgBox("Insert length should be less than the size of genome.")
                Exit Sub
            End If
            ' This check reads the type buttons only after all numeric checks have passed.
            If (RadioButton3.Checked = False And RadioButton4.Checked = False) Then
                MsgBox("Please select the read type.")
                Exit Sub
            End If
            ' The result is a Double rounded to the nearest Integer. For example, count 1000,
            ' coverage 2.5 and read length 36 give 2500 / 36 = 69.4, so 69 iterations run.
            Dim no_of_reads As Integer = count * coverage / read_length
            Dim fragment_end As String = ""
            If TextBox3.Text = "" Then
                MsgBox("Please select a output filename for reads.")
                Exit Sub
            End If
            ' The writer is opened before the Try block, so a failure to open the file ends the
            ' handler with nothing to close.
            Dim str_writer As New System.IO.StreamWriter(SaveFileDialog2.FileName)
            Try
                ' Unlike the mutation loop, a single Random serves every read, so all offsets come
                ' from one sequence of draws.
                Dim r1 As New Random()
                For p As Integer = 1 To no_of_reads
                    ' offset_bound is the last usable fragment offset plus one, passed as the
                    ' exclusive bound to Next.
                    Dim offset_bound As Integer = count - insert_length
                    Dim offset As Integer = r1.Next(1, offset_bound)
                    ' The fragment is always insert_length characters long. seq is 0-based, so an
                    ' offset from 1 to offset_bound - 1 keeps offset + insert_length at or below
                    ' count - 1. Random.Next throws when offset_bound is below 1, so the insert
                    ' length must be shorter than the genome.
                    Dim fragment As String = seq.Substring(offset, insert_length)
                    ' Mate 1 is the first read_length characters of the fragment. In paired mode
                    ' it is written as the first mate unchanged.
                    Dim mate_1 As String = fragment.Substring(0, read_length)
                    ' In single-end mode each iteration writes one record under the ">read"
                    ' header.
                    If (RadioButton3.Checked = True) Then
                        str_writer.WriteLine(">read")
                        str_writer.WriteLine(mate_1)
                    End If
                    If (RadioButton4.Checked = True) Then
                        ' This takes the last read_length characters of the fragment, the end
                        ' opposite to mate 1.
                        fragment_end = fragment.Substring(fragment.Length - read_length, read_length)
                        Dim base As String = ""
                        Dim complement As String = ""
                        ' Lowercase bases are complemented as uppercase ones. Any other character, such
                        ' as N, is kept as it is, so mate 2 is as long as mate 1.
                        For q As Integer = 0 To fragment_end.Length - 1
                            base = fragment_end.Substring(q, 1).ToUpper()
                            If (base = "A") Then
                                complement = complement + "T"
                            Else
                                If (base = "G") Then
                                    complement = complement + "C"
                                Else
                                    If (base = "C") Then
                                        complement = complement + "G"
                                    Else
                                        If (base = "T") Then
                                            complement = complement + "A"
                                        Else
                                            complement = complement + base
                                        End If
                                    End If
                                End If
                            End If
                        Next q
                        ' Complementing and then reversing gives the reverse complement. For
                        ' example, "AACG" becomes "TTGC" and then "CGTT", so mate 2 reads the
                        ' fragment's far end on the opposite strand.
                        Dim mate_2 As String = StrReverse(complement)
                        ' Paired mode writes two records per iteration, so the file holds 2 ×
                        ' no_of_reads reads.
                        str_writer.WriteLine(">mate1")
                        str_writer.WriteLine(mate_1)
                        str_writer.WriteLine(">mate2")
                        str_writer.WriteLine(mate_2)
                    End If
                Next p
            Finally
                ' Finally closes the file even when a Substring or Next call throws partway
                ' through. The exception still propagates, so the success message below is
                ' skipped.
                str_writer.Close()
                str_writer.Dispose()
            End Try
            ' This line is reached only after every iteration has been written.
            MsgBox("sucesss")
        End If
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The Class1 calls receive this form and its child controls, some as references and some
        ' as name strings, each followed by numeric arguments. Their meaning is defined in Class1,
        ' so the numbers should be kept as they are.
        Dim c As New Class1
        c.Set_Object(Me, 100, 96, 0, 0)
        c.Set_ChildObject(Me, "pnlhad", 100, 18, 0, 0)
        c.Set_ChildObject(Me.pnlhad, "lblhadtit", 40, 10, 28, 6)
        c.Set_Parent_n_ChildObject(gbintlnk, 13, 33, 1, 24, 8, 4, 9, 1)
        c.Set_Parent_n_ChildObject(gbextlnk, 13, 22, 1, 63, 8, 4, 9, 1)
        c.Set_ChildObject(Me, "wbtit", 83, 5, 16, 22)
        c.Set_ChildObject(Me, "tlpcontact", 80, 78, 16, 28)
        c.Set_ChildObject(Me.tlpcontact, "lblcontact", 79, 4, 1, 1)
        c.Set_ChildObject(Me.tlpcontact, "pnlmain", 79, 72, 0, 0)
        c.Set_ChildObject(Me.pnlmain, "wbcontact", 79, 72, 0, 0)
        c.Set_ChildObject(Me.pnlmain, "pnlsubmit", 70, 60, 5, 5)
        c.Set_ChildObject(Me, "pnlfot", 100, 5, 0, 86)
        c.Set_ChildObject(Me.pnlfot, "tlpfooter", 38, 3, 31, 1)
        ' This is the same About text that Call_Home sets, so the form opens on that page. Unlike
        ' Call_Home, this line leaves lblcontact and the panel visibility unchanged.
        Me.wbcontact.DocumentText = "<html><body bgcolor='#ECE9D8' style='color:Black;' ><div align='justify'>  <b>This software allows user to mutate a genome, where desired number of nucleotides are mutated. It allows user to speficy % number of nucleotide to be mutated in genome. <br>This software also generate simulated short reads for mutated genomes. <br>This dataset (short reads and mutated genome) is important for evaluating a assembler when similar genome is available.<br/>Single end or paired end Solexa type reads can be generated after the random mutation.  For generation of reads, this software use the same strategy as adopted in the Solexa technology.<br/>Reads generated, does not contain the errors like vector sequence contamination which is usually present in the data generated by the sequencing machines.<br/>Purpose of generating mutation in the genome is  that, the data generated in form of reads can be comparable with real data generated by the sequencing machine as the sequencing  machine usually generate reads with several errors like contamination of vector sequences. Genome and sequencing reads generated from that, will be used for the benchmarking of genome assemblers.<br/>Reads can be assembled into complete genome by these genome assemblers and then the assembled genome can be aligned to the reference genome (created by this software) with the help of BLAT (Kent, 2002). </b></div>  </body></html>"
        ' wbtit holds only the scrolling welcome banner. The other pages replace only wbcontact,
        ' so the banner stays in place.
        Me.wbtit.DocumentText = "<html><body bgcolor='#ECE9D8' style='border:2px;font-size:30px; font-weight:bold;font-family:Monotype Corsiva; color:ForestGreen; margin-top:auto;'><marquee behavior='ALTERNATE' scrollamount='2'>Welcome !!!</marquee></body></html>"
    End Sub
    Private Sub lnklblhome_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblhome.LinkClicked
        ' The top links and the footer links call the same Call_* methods, so each page's content
        ' is defined only once.
        Call Call_Home()
    End Sub
    Private Sub lnklblcontact_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblcontact.LinkClicked
        Call Call_Contact()
    End Sub
    Private Sub lnklblteam_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblteam.LinkClicked
        Call Call_Team()
    End Sub
    Private Sub lnklblsmt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblsmt.LinkClicked
        Call Call_Supplimentary()
    End Sub
    Private Sub lnklblhelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblhelp.LinkClicked
        Call Call_Help()
    End Sub
    Private Sub lnklblraghav_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblraghav.LinkClicked
        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser outside this application.
        System.Diagnostics.Process.Start("http://www.institute.example/group/")
    End Sub
    Private Sub lnklblbic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblbic.LinkClicked
        System.Diagnostics.Process.Start("http://www.institute.example/bic/")
    End Sub
    Private Sub lnklblcrdd_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblcrdd.LinkClicked
        System.Diagnostics.Process.Start("http://portal.example/")
    End Sub
    Private Sub lnklblimtech_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblimtech.LinkClicked
        System.Diagnostics.Process.Start("http://www.institute.example/")
    End Sub
    Private Sub lnklblfothom_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfothom.LinkClicked
        Call Call_Home()
    End Sub
    Private Sub Call_Home()
        ' Every Call_* page method follows the same pattern: set the heading, replace the HTML in
        ' wbcontact, show wbcontact and hide pnlsubmit. Call_Submit does the reverse.
        Me.lblcontact.Text = "About this software"
        Me.wbcontact.DocumentText = "<html><body bgcolor='#ECE9D8' style='color:Black;' ><div align='justify'>   <b>This software allows user to mutate a genome, where desired number of nucleotides are mutated. It allows user to speficy % number of nucleotide to be mutated in genome. <br>This software also generate simulated short reads for mutated genomes. <br>This dataset (short reads and mutated genome) is important for evaluating a assembler when similar genome is available.<br/>Single end or paired end Solexa type reads can be generated after the random mutation.  For generation of reads, this software use the same strategy as adopted in the Solexa technology.<br/>Reads generated, does not contain the errors like vector sequence contamination which is usually present in the data generated by the sequencing machines.<br/>Purpose of generating mutation in the genome is  that, the data generated in form of reads can be comparable with real data generated by the sequencing machine as the sequencing  machine usually generate reads with several errors like contamination of vector sequences. Genome and sequencing reads generated from that, will be used for the benchmarking of genome assemblers.<br/>Reads can be assembled into complete genome by these genome assemblers and then the assembled genome can be aligned to the reference genome (created by this software) with the help of BLAT (Kent, 2002). </b></div>  </body></html>"
        Me.wbcontact.Visible = True
        Me.pnlsubmit.Visible = False
    End Sub
    Private Sub Call_Submit()
        Me.lblcontact.Text = "Submission Page"
        ' Hiding wbcontact keeps its previous HTML, so the next page method only needs to set new
        ' text and show it again.
        Me.wbcontact.Visible = False
        Me.pnlsubmit.Visible = True
    End Sub
    Private Sub Call_Contact()
        Me.lblcontact.Text = "Contact"
        Me.wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center> <table cellpadding='0' cellspacing='0' style='text-align: left'>    <tr>            <td>                  Dr. Jane Doe,<br/>Head & Co-ordinator, <br />Bioinformatics Center,<br />Example Institute,<br />1 Example Road, Example City,<br />               PIN-000000<br /><br /><b>Phone:</b>                 +00-0000-000001,<br />&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000002<br />                <br /><b>Fax:</b>&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000003,<br />&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp; +00-0000-000004<br />                <br /><b>E-mail:</b>&nbsp;<a href='mailto:jane.doe@institute.example'>jane.doe@institute.example</a>,<br /> &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;<a href='mailto:jane.doe@mail.example'>jane.doe@mail.example</a>,<br /> &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;<a href='mailto:jdoe@mail.example'>jdoe@mail.example</a><br />                <br /> <b>Web:</b><a href=javascript:void(window.open('http://www.institute.example/group'));> www.institute.example/group</a> </td>        </tr>    </table>    </center> </body></html>"
        Me.wbcontact.Visible = True
        Me.pnlsubmit.Visible = False
    End Sub
    Private Sub Call_Team()
        Me.lblcontact.Text = "Who Are We?"
        Me.wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center>  <table cellpadding='0' cellspacing='0' style='text-align:center'>        <tr>            <td>                         1- <b>Dr. Jane Doe</b><br />Scientist and Head<br />Bioinformatics Center<br />Example Institute<br />1 Example Road,Example City-000000<br /><a href='mailto:jane.doe@institute.example'>jane.doe@institute.example</a><br /><br />2- <b>John Roe</b><br /> Junior Research Fellow<br />Bioinformatics Center<br />Example Institute<br />1 Example Road,Example City-000000<br /><a href='mailto:john.roe@institute.example'>john.roe@institute.example</a><br /><br /></td> </tr>   </table></center></body></html>"
        Me.wbcontact.Visible = True
        Me.pnlsubmit.Visible = False
    End Sub
    Private Sub Call_Supplimentary()
        Me.lblcontact.Text = "Supplimentary"

        Me.wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center>  <table cellpadding='0' cellspacing='0' style='text-align:center'><tr><td> <b>Online link of our GenomeABC server:-<br><br> <a href='http://portal.example/group/genomeabc/'>GenomeABC</a>  </b>    </td> </tr></table></center></body></html>"
        Me.wbcontact.Visible = True
        Me.pnlsubmit.Visible = False
    End Sub
    Private Sub Call_Help()
        Me.lblcontact.Text = "Help"

        Me.wbcontact.DocumentText = "<html><body bgcolor='' style='color:Black;background-color:#ECE9D8;'><center>  <table cellpadding='0' cellspacing='0' style='text-align:left'><tr><td> <b>  <center>Parameters required for the creation of mutated genome.</center><br/><br/>1.File of genome: - Input file should be provided to mutate that genome and further generation of reads from this.<br/><br/>2.Mutation value (%):- This is the percentage mutation value by which the given genome will be mutated .<br/>Example:-If you want to mutate the given genome to 20%, then provide the value 20 in the desired field.<br/><br/><center>Parameters required for the generation of reads.</center><br>1.Coverage value: - This is the value of coverage of sequencing. <br/>Example: - If you want to sequence the genome at 40X coverage then provide the value 40 in the box. Coverage value should not be zero.<br/><br/>2.Insert length: - Insert length is the length of that randomly generated fragment from which the reads are generated. This type of fragments is generated in the Solexa technology. Insert length should be less than the size of genome and greater than the read size.<br/>Example:-If you want insert length of 400 then provide value 400 in the corresponding box.<br/><br/>3. Read length: - Read length is length of reads that you have to generate. Read length should not be greater that insert length as the reads it are generated by the sequencing of one end of random fragments generated of that insert length. Reads can be single end or paired end.<br/>Example:-If you want to generate reads of 36 nucleotides, then give the value 36 in the corresponding box. </td> </tr></table></center></body></html>"
        Me.wbcontact.Visible = True
        Me.pnlsubmit.Visible = False
    End Sub
    Private Sub lnklblfotcnt_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotcnt.LinkClicked
        Call Call_Contact()
    End Sub
    Private Sub lnklblfotsub_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotsub.LinkClicked
        Call Call_Submit()
    End Sub
    Private Sub lnklblfottem_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfottem.LinkClicked
        Call Call_Team()
    End Sub
    Private Sub lnklblfotsmy_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfotsmy.LinkClicked
        Call Call_Supplimentary()
    End Sub
    Private Sub lnklblfothlp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblfothlp.LinkClicked
        Call Call_Help()
    End Sub
    Private Sub lnklblsubmit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblsubmit.LinkClicked
        Call Call_Submit()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hide keeps this form alive in the background, with its inputs intact. Each click creates
        ' a new home form rather than reusing one.
        Me.Hide()
        Dim h As New home
        h.Show()
    End Sub
End Class
