''' <summary>
''' Checks abchypo's genome and read output. Prepared opens the input panel and fills in the size
''' and base percentages. Run adds the paths and read settings, checks the genome file, and returns
''' the genome and the reads file's lines. The other tests give one bad value per case and check its
''' message, and check that no file is left at the path that would have been written.
''' </summary>
Public Class AbchypoTests
    Inherits Ui

    Private Shared Function Prepared(ByVal size As String, ByVal composition As String()) As GenomeABC.abchypo
        Dim f As New GenomeABC.abchypo
        f.Show()
        Click(f.lnklblsubmit)
        f.TextBox16.Text = size
        f.TextBox14.Text = composition(0)
        f.TextBox13.Text = composition(1)
        f.TextBox12.Text = composition(2)
        f.TextBox11.Text = composition(3)
        Return f
    End Function

    ''' <summary>Runs with reads of the given type (coverage 2, insert 50, read 20) and returns the genome and the reads file's lines.</summary>
    Private Shared Function Run(ByVal readType As Func(Of GenomeABC.abchypo, RadioButton)) As Tuple(Of String, String())
        Dim f As GenomeABC.abchypo = Prepared("200", {"25", "25", "25", "25"})
        f.SaveFileDialog1.FileName = TempPath("hypo.fa")
        f.TextBox6.Text = f.SaveFileDialog1.FileName
        ' RadioButton1 is the Yes that shows the read inputs, so a reads file is made.
        f.RadioButton1.PerformClick()
        readType(f).PerformClick()
        f.TextBox7.Text = "2"
        f.TextBox8.Text = "50"
        f.TextBox9.Text = "20"
        f.SaveFileDialog2.FileName = TempPath("hypo-reads.fa")
        f.TextBox10.Text = f.SaveFileDialog2.FileName
        Assert.Equal({"Genome is prepared.", "Success!!!"}, Messages(Sub() f.Button1.PerformClick()))
        Dim genome As String() = IO.File.ReadAllLines(f.SaveFileDialog1.FileName)
        Assert.Equal(">reference_genome", genome(0))
        Assert.Matches("^[ACGT]{200}$", genome(1))
        Return Tuple.Create(genome(1), IO.File.ReadAllLines(f.SaveFileDialog2.FileName))
    End Function

    <Fact>
    Public Sub Run_WritesGenome_AndSingleEndReads()
        Dim result As Tuple(Of String, String()) = Run(Function(f) f.RadioButton3)
        ' Coverage 2 times 200 bases over 20-base reads is 20 reads, each a header line and a
        ' sequence line: 40 lines.
        Assert.Equal(2 * 200 * 2 \ 20, result.Item2.Length)
        For i As Integer = 0 To result.Item2.Length - 1 Step 2
            Assert.Equal(">read", result.Item2(i))
            Assert.Equal(20, result.Item2(i + 1).Length)
            Assert.Contains(result.Item2(i + 1), result.Item1)
        Next
    End Sub

    <Fact>
    Public Sub Run_WritesPairedReads_Mate2IsReverseComplementOfFragmentEnd()
        Dim result As Tuple(Of String, String()) = Run(Function(f) f.RadioButton4)
        Dim genome As String = result.Item1
        ' Coverage 2 over 200 bases with 20-base reads gives 20 pairs of four lines (two headers,
        ' two sequences): 80 lines.
        Assert.Equal(4 * 200 * 2 \ 20, result.Item2.Length)
        For i As Integer = 0 To result.Item2.Length - 1 Step 4
            Assert.Equal(">mate1", result.Item2(i))
            Assert.Equal(">mate2", result.Item2(i + 2))
            Dim mate1 As String = result.Item2(i + 1), mate2 As String = result.Item2(i + 3)
            Assert.Equal(20, mate2.Length)
            ' Starts 0 to 150 are every place a 50-base insert fits in 200 bases; some fragment
            ' there must begin with mate 1 and end with mate 2 turned back to the forward strand.
            Assert.True(Enumerable.Range(0, 151).Any(Function(p) genome.Substring(p, 50).StartsWith(mate1) AndAlso genome.Substring(p, 50).EndsWith(ReverseComplement(mate2))))
        Next
    End Sub

    ''' <summary>Each case: genome size, every base's %, the genome file's name, the one message.</summary>
    <Fact>
    Public Sub Run_InvalidGenomeInputs_StopWithTheirMessage()
        ' The first two cases fail on the size and the third on the empty output name; the name
        ' box holds a bare name wherever only the size should fail.
        For Each c As String() In {New String() {"", "", "never.fa", "Please submit the size of genome."}, New String() {"1", "25", "never.fa", "This is not the correct value for size of a genome."}, New String() {"10", "25", "", "Please give a output file name."}}
            Dim f As GenomeABC.abchypo = Prepared(c(0), {c(1), c(1), c(1), c(1)})
            ' RadioButton2 turns read generation off, so the genome checks are the only ones
            ' reached.
            f.RadioButton2.PerformClick()
            ' The dialog always holds a temporary path, so the Exists check looks at a real place
            ' even when the name box is empty.
            f.SaveFileDialog1.FileName = TempPath("never.fa")
            f.TextBox6.Text = c(2)
            Assert.Equal({c(3)}, Messages(Sub() f.Button1.PerformClick()))
            Assert.False(IO.File.Exists(f.SaveFileDialog1.FileName))
        Next
    End Sub

    <Fact>
    Public Sub Run_StopsWhenCompositionIsNot100_AcceptsFractions()
        ' 60, 60, 0, 0 sums to 120 and must be refused; 12.5, 37.5, 25, 25 sums to 100 and must
        ' pass, so fractional percentages have to be accepted.
        For Each composition As String() In {New String() {"60", "60", "0", "0"}, New String() {"12.5", "37.5", "25", "25"}}
            Dim f As GenomeABC.abchypo = Prepared("10", composition)
            f.RadioButton2.PerformClick()
            f.SaveFileDialog1.FileName = TempPath("hypo.fa")
            f.TextBox6.Text = f.SaveFileDialog1.FileName
            Dim said As List(Of String) = Messages(Sub() f.Button1.PerformClick())
            Dim over As Boolean = composition(0) = "60"
            Assert.Equal(If(over, "Sum of A,T,G and C should be 100.", "Genome is prepared."), said.Single())
            Assert.Equal(Not over, IO.File.Exists(f.SaveFileDialog1.FileName))
        Next
    End Sub

    ''' <summary>Each case: insert length, read length, whether a read type is chosen, the message after the genome's.</summary>
    <Fact>
    Public Sub Run_InvalidReadInputs_StopWithTheirMessage()
        ' Cases: an empty read length; a read of 60 in an insert of 50; an insert of 200 in a
        ' 100-base genome; and no read type chosen.
        For Each c As String() In {New String() {"50", "", "paired", "Please give read length value. "}, New String() {"50", "60", "paired", "Insert length should be greater than read length."}, New String() {"200", "20", "paired", "Insert length should be less than the size of genome."}, New String() {"50", "20", "", "Please select the read type."}}
            Dim f As GenomeABC.abchypo = Prepared("100", {"25", "25", "25", "25"})
            f.SaveFileDialog1.FileName = TempPath("hypo.fa")
            f.TextBox6.Text = f.SaveFileDialog1.FileName
            f.RadioButton1.PerformClick()
            If c(2) <> "" Then f.RadioButton4.PerformClick()
            f.TextBox7.Text = "2"
            f.TextBox8.Text = c(0)
            f.TextBox9.Text = c(1)
            f.SaveFileDialog2.FileName = TempPath("hypo-reads.fa")
            f.TextBox10.Text = f.SaveFileDialog2.FileName
            ' The genome is written before the read inputs are checked, so its message always
            ' comes first, and the reads file must not exist after any refusal.
            Assert.Equal({"Genome is prepared.", c(3)}, Messages(Sub() f.Button1.PerformClick()))
            Assert.False(IO.File.Exists(f.SaveFileDialog2.FileName))
        Next
    End Sub
End Class
