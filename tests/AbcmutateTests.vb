''' <summary>
''' Checks abcmutate, which reads a genome file, writes a mutated copy and can also write reads
''' taken from it. Prepared writes the input genome split over two lines, opens the input panel,
''' sets the input path on both the dialog and the box, turns mutation on with the given value and
''' names the output. Each test then sets the read choice and checks the messages and files.
''' </summary>
Public Class AbcmutateTests
    Inherits Ui

    Private Shared Function Prepared(ByVal genome As String, ByVal mutation As String) As GenomeABC.abcmutate
        Dim input As String = TempPath("input.fa")
        IO.File.WriteAllText(input, ">genome" & vbLf & genome.Substring(0, genome.Length \ 2) & vbLf & genome.Substring(genome.Length \ 2) & vbLf)
        Dim f As New GenomeABC.abcmutate
        f.Show()
        Click(f.lnklblsubmit)
        f.OpenFileDialog1.FileName = input
        f.TextBox1.Text = input
        f.RadioButton5.PerformClick()
        f.TextBox2.Text = mutation
        f.SaveFileDialog1.FileName = TempPath("mutated.fa")
        f.TextBox6.Text = f.SaveFileDialog1.FileName
        Return f
    End Function

    <Fact>
    Public Sub Run_MutatesGenome_AndWritesReads()
        Dim random As New Random(7)
        Dim genome As String = String.Concat(Enumerable.Range(0, 200).Select(Function(i) "ACGT"(random.Next(4))))
        Dim f As GenomeABC.abcmutate = Prepared(genome, "10")
        f.RadioButton1.PerformClick()
        f.RadioButton3.PerformClick()
        f.TextBox7.Text = "1"
        f.TextBox8.Text = "50"
        f.TextBox9.Text = "20"
        f.SaveFileDialog2.FileName = TempPath("mutated-reads.fa")
        f.TextBox3.Text = f.SaveFileDialog2.FileName
        Assert.Equal({"New Genome Created.", "sucesss"}, Messages(Sub() f.Button1.PerformClick()))
        Dim written As String() = IO.File.ReadAllLines(f.SaveFileDialog1.FileName)
        Assert.Equal(">new_genome", written(0))
        Assert.Matches("^[ACGT]{200}$", written(1))
        ' Counting changes position by position works because the copy kept all 200 bases; with
        ' the value 10, at least 1 and at most 20 of them must differ.
        Dim changed As Integer = Enumerable.Range(0, 200).Count(Function(i) genome(i) <> written(1)(i))
        Assert.InRange(changed, 1, 20)
        Dim reads As String() = IO.File.ReadAllLines(f.SaveFileDialog2.FileName)
        ' The expected 20 lines are two lines per read times 200 \ 20 reads.
        Assert.Equal(2 * 200 \ 20, reads.Length)
        For i As Integer = 0 To reads.Length - 1 Step 2
            Assert.Equal(">read", reads(i))
            Assert.Equal(20, reads(i + 1).Length)
            ' Reads must come from the mutated genome, not the input.
            Assert.Contains(reads(i + 1), written(1))
        Next
    End Sub

    <Fact>
    Public Sub Run_CanMutateTheLastBases()
        ' Each run leaves the last two bases "AA" by chance one time in 16, so up to five runs are taken.
        Dim f As GenomeABC.abcmutate = Prepared("AAA", "1000")
        ' RadioButton2 turns reads off, so each run shows only the genome message.
        f.RadioButton2.PerformClick()
        Dim tails As New List(Of String)
        For run As Integer = 1 To 5
            Assert.Equal({"New Genome Created."}, Messages(Sub() f.Button1.PerformClick()))
            ' Dropping the first base of the written genome leaves its last two bases.
            tails.Add(IO.File.ReadAllLines(f.SaveFileDialog1.FileName)(1).Substring(1))
        Next
        ' One changed tail in five runs shows that mutation reaches the last positions.
        Assert.Contains(tails, Function(t) t <> "AA")
    End Sub

    <Fact>
    Public Sub Run_WithoutInputFile_SaysSo_AndWritesNothing()
        Dim f As GenomeABC.abcmutate = Prepared("ACGTACGTAC", "10")
        ' The dialog still holds the path; clearing only the box must stop the run, since the box
        ' is what is checked.
        f.TextBox1.Text = ""
        Assert.Equal({"Please select input file."}, Messages(Sub() f.Button1.PerformClick()))
        Assert.False(IO.File.Exists(f.SaveFileDialog1.FileName))
    End Sub

    <Fact>
    Public Sub Run_WithNoMutationChosen_KeepsTheGenome()
        Dim f As GenomeABC.abcmutate = Prepared("ACGTACGTAC", "1000")
        ' RadioButton6 is the No for mutation, so 1000 in the mutation box must have no effect and
        ' the genome comes back unchanged.
        f.RadioButton6.PerformClick()
        f.RadioButton2.PerformClick()
        Assert.Equal({"New Genome Created."}, Messages(Sub() f.Button1.PerformClick()))
        Assert.Equal("ACGTACGTAC", IO.File.ReadAllLines(f.SaveFileDialog1.FileName)(1))
    End Sub

    ''' <summary>Each case: the genome file's name, insert length, read length, whether a read type is chosen, the messages.</summary>
    <Fact>
    Public Sub Run_InvalidReadInputs_StopWithTheirMessage()
        ' An empty genome output name stops the run before the genome is written; every other case
        ' writes the genome, then stops on the read input. The insert of 100 equals the 100-base
        ' genome, which must count as too long.
        For Each c As String() In {New String() {"", "50", "20", "single", "Please select the name of output file."}, New String() {"named", "50", "", "single", "New Genome Created.", "Please give read length value. "}, New String() {"named", "20", "30", "single", "New Genome Created.", "Insert length should be greater than read length"}, New String() {"named", "100", "20", "single", "New Genome Created.", "Insert length should be less than the size of genome."}, New String() {"named", "50", "20", "", "New Genome Created.", "Please select the read type."}}
            Dim f As GenomeABC.abcmutate = Prepared(String.Concat(Enumerable.Repeat("ACGTACGTAC", 10)), "0")
            f.TextBox6.Text = c(0)
            f.RadioButton1.PerformClick()
            If c(3) <> "" Then f.RadioButton3.PerformClick()
            f.TextBox7.Text = "1"
            f.TextBox8.Text = c(1)
            f.TextBox9.Text = c(2)
            f.SaveFileDialog2.FileName = TempPath("mutated-reads.fa")
            f.TextBox3.Text = f.SaveFileDialog2.FileName
            ' Everything after the four settings in a case is the expected message list.
            Assert.Equal(c.Skip(4), Messages(Sub() f.Button1.PerformClick()))
            Assert.False(IO.File.Exists(f.SaveFileDialog2.FileName))
        Next
    End Sub
End Class
