''' <summary>
''' Checks frm1, reached through home's Submit link, against hand-worked figures and against empty
''' path boxes. Each path is set on its dialog, which the run reads, and on its text box, which the
''' run only checks for being non-empty.
''' </summary>
Public Class AbcevalTests
    Inherits Ui

    Private Shared Function OpenedFromHome() As GenomeABC.frm1
        Dim h As New GenomeABC.home
        h.Show()
        Click(h.lnklblsubmit)
        Return Opened(Of GenomeABC.frm1)()
    End Function

    <Fact>
    Public Sub Run_GivesN50_Coverage_AndErrorRate()
        ' A fixed seed makes the reference, and so the hand-worked figures, repeatable.
        Dim random As New Random(3)
        Dim reference As String = String.Concat(Enumerable.Range(0, 400).Select(Function(i) "ACGT"(random.Next(4))))
        Dim exact As String = reference.Substring(0, 100)
        ' An N in the reversed contig stays one mismatch: its base 14 is base 45 of the other strand.
        Dim reversed As String = ReverseComplement(reference.Substring(150, 60)).Remove(14, 1).Insert(14, "N")
        ' Two substitutions, both in the first 20 bases: the stretch at base 20 still matches.
        Dim substituted As Char() = reference.Substring(250, 40).ToCharArray()
        For Each k As Integer In {3, 10}
            ' The map A to C, C to G, G to T, T to A always gives a different base, so each of the
            ' two positions is a real mismatch.
            substituted(k) = "CGTA"("ACGT".IndexOf(substituted(k)))
        Next
        Dim referencePath As String = TempPath("reference.fa"), contigsPath As String = TempPath("contigs.fa")
        ' The reference is split over two lines after its header, so the figures only hold if the
        ' run joins the lines into one 400-base string.
        IO.File.WriteAllText(referencePath, ">reference" & vbLf & reference.Substring(0, 200) & vbLf & reference.Substring(200) & vbLf)
        IO.File.WriteAllText(contigsPath, ">exact" & vbLf & exact.Substring(0, 50) & vbLf & exact.Substring(50) & vbLf & ">reversed" & vbLf & reversed & vbLf &
                             ">substituted" & vbLf & New String(substituted) & vbLf & ">nowhere" & vbLf & New String("A"c, 30) & vbLf)
        Dim f As GenomeABC.frm1 = OpenedFromHome()
        f.OpenFileDialog1.FileName = referencePath
        f.TextBox1.Text = referencePath
        f.OpenFileDialog2.FileName = contigsPath
        f.TextBox2.Text = contigsPath
        f.SaveFileDialog1.FileName = TempPath("eval.txt")
        f.TextBox3.Text = f.SaveFileDialog1.FileName
        ' Lengths 100, 60, 40, 30 (230 in all): 100 + 60 passes half, so N50 is 60. 200 of the
        ' 400 reference bases are covered; 3 of the 200 placed bases mismatch.
        Dim expected As String() = {"N50 contig length: 60", "Genome covered (%): 50", "Error rate (%): 1.5"}
        ' The message holds the three lines joined by CRLF, while the file holds them as three
        ' lines; 200 * 100 / 400 rounds to 50, which prints without decimals.
        Assert.Equal({String.Join(vbCrLf, expected)}, Messages(Sub() f.Button1.PerformClick()))
        Assert.Equal(expected, IO.File.ReadAllLines(f.SaveFileDialog1.FileName))
    End Sub

    <Fact>
    Public Sub Run_EmptyField_GivesItsMessage_AndWritesNothing()
        Dim f As GenomeABC.frm1 = OpenedFromHome()
        f.SaveFileDialog1.FileName = TempPath("never.txt")
        Dim fields As New Dictionary(Of TextBox, String) From {
            {f.TextBox1, "Please select reference genome file."}, {f.TextBox2, "Please select contigs file."}, {f.TextBox3, "Please select the name of output file."}}
        For Each field As KeyValuePair(Of TextBox, String) In fields
            ' Each click stops at the first empty box, so filling a box after its message lets the
            ' next click reach the next box.
            Assert.Equal({field.Value}, Messages(Sub() f.Button1.PerformClick()))
            field.Key.Text = "chosen"
        Next
        ' No click got past the checks, so the output file was never created.
        Assert.False(IO.File.Exists(f.SaveFileDialog1.FileName))
    End Sub
End Class
