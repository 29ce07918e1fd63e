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
        Assert.Equal(4 * 200 * 2 \ 20, result.Item2.Length)
        For i As Integer = 0 To result.Item2.Length - 1 Step 4
            Assert.Equal(">mate1", result.Item2(i))
            Assert.Equal(">mate2", result.Item2(i + 2))
            Dim mate1 As String = result.Item2(i + 1), mate2 As String = result.Item2(i + 3)
            Assert.Equal(20, mate2.Length)
            Assert.True(Enumerable.Range(0, 151).Any(Function(p) genome.Substring(p, 50).StartsWith(mate1) AndAlso genome.Substring(p, 50).EndsWith(ReverseComplement(mate2))))
        Next
    End Sub

    <Fact>
    Public Sub Run_EmptyFields_GiveTheirMessages_AndNoGenomeIsWritten()
        Dim f As GenomeABC.abchypo = Prepared("", {"", "", "", ""})
        f.RadioButton2.PerformClick()
        f.SaveFileDialog1.FileName = TempPath("never.fa")
        Assert.Equal({"Please submit the size of genome.", "Sum of A,T,G and C should be 100.", "Please give a output file name."}, Messages(Sub() f.Button1.PerformClick()))
        Assert.False(IO.File.Exists(f.SaveFileDialog1.FileName))
    End Sub

    <Fact>
    Public Sub Run_WarnsWhenCompositionIsNot100()
        For Each composition As String() In {New String() {"60", "60", "0", "0"}, New String() {"40", "10", "40", "10"}}
            Dim f As GenomeABC.abchypo = Prepared("10", composition)
            f.RadioButton2.PerformClick()
            Dim said As List(Of String) = Messages(Sub() f.Button1.PerformClick())
            Assert.Equal(composition.Sum(Function(v) CInt(v)) <> 100, said.Contains("Sum of A,T,G and C should be 100."))
        Next
    End Sub
End Class
