<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: links are clicked through their own LinkClicked handlers, and
''' every MsgBox shown meanwhile is read and closed. Each test closes the forms it left open.
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    Public Shared Sub Click(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Runs the action and returns the text of each message box it showed.</summary>
    Public Shared Function Messages(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim closer As New Timer With {.Interval = 20}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        seen.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return seen
    End Function

    Public Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>The innermost control that a click at the middle of the given one would reach.</summary>
    Public Shared Function TopControlAt(ByVal target As Control) As Control
        Dim point As Point = target.PointToScreen(New Point(target.Width \ 2, target.Height \ 2))
        Dim c As Control = target.FindForm()
        Do
            Dim child As Control = c.GetChildAtPoint(c.PointToClient(point))
            If child Is Nothing Then Return c
            c = child
        Loop
    End Function

    Public Shared Function TempPath(ByVal name As String) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "genomeabc-tests")
        IO.Directory.CreateDirectory(folder)
        Dim path As String = IO.Path.Combine(folder, name)
        IO.File.Delete(path)
        Return path
    End Function

    Public Shared Function ReverseComplement(ByVal s As String) As String
        Return StrReverse(String.Concat(s.Select(Function(c) "TACG"("ATGC".IndexOf(c)))))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Class
