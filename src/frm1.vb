''' <summary>
''' ABCeval: evaluates an assembly against its reference genome. Run gives the N50 contig length,
''' the % of the genome covered and the % error rate, one per line in the result file.
''' </summary>
Public Class frm1
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog1.Filter = "Text File|*.*"
        OpenFileDialog1.ShowDialog()
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFileDialog2.Filter = "Text File|*.*"
        OpenFileDialog2.ShowDialog()
    End Sub
    Private Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        TextBox2.Text = OpenFileDialog2.FileName
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        SaveFileDialog1.Filter = "Text File|*.*"
        SaveFileDialog1.ShowDialog()
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        TextBox3.Text = SaveFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' As in abcmutate, the text boxes are only checked for being non-empty: the paths come from
    ''' the dialogs. Each contig is placed without gaps, on either strand, wholly inside the
    ''' reference, at the offset with the fewest mismatches among those where one of its 20-base
    ''' stretches (taken at every 20th base; the whole contig if shorter) matches exactly. A contig
    ''' with no such offset is left unaligned.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Please select reference genome file.")
            Exit Sub
        End If
        If TextBox2.Text = "" Then
            MsgBox("Please select contigs file.")
            Exit Sub
        End If
        If TextBox3.Text = "" Then
            MsgBox("Please select the name of output file.")
            Exit Sub
        End If
        ' The reference is read as abcmutate reads its genome: ">" lines skipped, the rest joined.
        Dim reference As String = String.Concat(IO.File.ReadAllLines(OpenFileDialog1.FileName).Where(Function(l) Not l.StartsWith(">")))
        ' Each ">" line starts a new contig.
        Dim pieces As New List(Of System.Text.StringBuilder)
        For Each strline As String In IO.File.ReadAllLines(OpenFileDialog2.FileName)
            If strline.StartsWith(">") OrElse pieces.Count = 0 Then pieces.Add(New System.Text.StringBuilder)
            If Not strline.StartsWith(">") Then pieces(pieces.Count - 1).Append(strline)
        Next
        Dim contigs As List(Of String) = pieces.Select(Function(p) p.ToString()).Where(Function(c) c <> "").ToList()

        ' N50: longest first, the length at which the running sum first reaches half of all bases.
        Dim total As Long = contigs.Sum(Function(c) CLng(c.Length))
        Dim running As Long = 0
        Dim n50 As Integer = 0
        For Each length As Integer In contigs.Select(Function(c) c.Length).OrderByDescending(Function(n) n)
            running = running + length
            If 2 * running >= total Then
                n50 = length
                Exit For
            End If
        Next

        Dim index As New Dictionary(Of String, List(Of Integer))
        For p As Integer = 0 To reference.Length - 20
            Dim key As String = reference.Substring(p, 20)
            If Not index.ContainsKey(key) Then index(key) = New List(Of Integer)
            index(key).Add(p)
        Next
        Dim covered(reference.Length - 1) As Boolean
        Dim placed As Long = 0
        Dim mismatches As Long = 0
        For Each contig As String In contigs
            Dim best As Integer = -1
            Dim bestOffset As Integer = 0
            Dim bestLength As Integer = 0
            For Each strand As String In {contig, ReverseComplement(contig)}.Where(Function(s) s <> "")
                For Each offset As Integer In Offsets(reference, index, strand)
                    Dim miss As Integer = 0
                    For k As Integer = 0 To strand.Length - 1
                        If strand(k) <> reference(offset + k) Then miss = miss + 1
                    Next
                    If best = -1 OrElse miss < best Then
                        best = miss
                        bestOffset = offset
                        bestLength = strand.Length
                    End If
                Next
            Next
            If best >= 0 Then
                placed = placed + bestLength
                mismatches = mismatches + best
                For k As Integer = bestOffset To bestOffset + bestLength - 1
                    covered(k) = True
                Next
            End If
        Next

        Dim result As String = "N50 contig length: " & n50 & vbCrLf &
            "Genome covered (%): " & Math.Round(covered.Count(Function(b) b) * 100 / reference.Length, 2) & vbCrLf &
            "Error rate (%): " & Math.Round(mismatches * 100 / placed, 2)
        Dim objWriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)
        objWriter.WriteLine(result)
        objWriter.Close()
        objWriter.Dispose()
        MsgBox(result)
    End Sub

    ''' <summary>
    ''' The offsets, wholly inside the reference, where a seed of the strand matches exactly.
    ''' </summary>
    Private Function Offsets(ByVal reference As String, ByVal index As Dictionary(Of String, List(Of Integer)), ByVal strand As String) As HashSet(Of Integer)
        Dim found As New HashSet(Of Integer)
        Dim seed As Integer = Math.Min(20, strand.Length)
        For s As Integer = 0 To strand.Length - seed Step seed
            Dim hits As New List(Of Integer)
            If seed = 20 Then
                index.TryGetValue(strand.Substring(s, seed), hits)
            Else
                Dim p As Integer = reference.IndexOf(strand, StringComparison.Ordinal)
                While p >= 0
                    hits.Add(p)
                    p = reference.IndexOf(strand, p + 1, StringComparison.Ordinal)
                End While
            End If
            For Each p As Integer In If(hits, New List(Of Integer))
                If p - s >= 0 AndAlso p - s + strand.Length <= reference.Length Then found.Add(p - s)
            Next
        Next
        Return found
    End Function

    ''' <summary>
    ''' Complemented and reversed as ABCmutate makes mate 2: characters other than A, C, G and T, such
    ''' as N, are kept as they are.
    ''' </summary>
    Private Function ReverseComplement(ByVal contig As String) As String
        Dim complement As New System.Text.StringBuilder
        For Each c As Char In contig
            complement.Append(If("ATGC".IndexOf(c) >= 0, "TACG"("ATGC".IndexOf(c)), c))
        Next
        Return StrReverse(complement.ToString())
    End Function

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Hide()
        Dim h As New home
        h.Show()
    End Sub
End Class
