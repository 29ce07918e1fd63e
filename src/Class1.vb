''' <summary>
''' Lays a form out in proportion to the screen. Every number is a percentage of the primary
''' screen's working area: a width or an x of its width, a height or a y of its height.
''' Set_Object(form, w, h, x, y) sizes the form and places it on the screen.
''' Set_ChildObject(parent, "name", w, h, x, y) finds the parent's child by its designer Name,
''' sizes it and places it in the parent. It is cut to the parent's client area, so a container
''' must be set before its children. It is also brought to the front: where two controls overlap,
''' the one set later is on top (the footer over the page).
''' Set_Parent_n_ChildObject(group, w, h, x, y, cw, ch, cx, cy) sets the group as Set_ChildObject
''' does, then gives each of its children a row under the group's caption, in their designer order
''' top to bottom: cw is a child's width and ch the height of its row (a child that sizes itself to
''' its text keeps that size in its row); cx and cy are the left margin and the gap above the first
''' row, in percent of the group's own width and height. Where the rows would run past the group's
''' bottom, they shrink evenly to fit.
''' </summary>
Public Class Class1
    Private ReadOnly area As Rectangle = Screen.PrimaryScreen.WorkingArea

    Public Sub Set_Object(ByVal form As Form, ByVal w As Integer, ByVal h As Integer, ByVal x As Integer, ByVal y As Integer)
        form.Bounds = New Rectangle(area.X + area.Width * x \ 100, area.Y + area.Height * y \ 100, area.Width * w \ 100, area.Height * h \ 100)
    End Sub

    Public Sub Set_ChildObject(ByVal parent As Control, ByVal childName As String, ByVal w As Integer, ByVal h As Integer, ByVal x As Integer, ByVal y As Integer)
        Dim child As Control = parent.Controls(childName)
        Dim left As Integer = area.Width * x \ 100
        Dim top As Integer = area.Height * y \ 100
        child.Bounds = New Rectangle(left, top, Math.Min(area.Width * w \ 100, parent.ClientSize.Width - left), Math.Min(area.Height * h \ 100, parent.ClientSize.Height - top))
        child.BringToFront()
    End Sub

    Public Sub Set_Parent_n_ChildObject(ByVal group As Control, ByVal w As Integer, ByVal h As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cw As Integer, ByVal ch As Integer, ByVal cx As Integer, ByVal cy As Integer)
        Set_ChildObject(group.Parent, group.Name, w, h, x, y)
        Dim inner As Rectangle = group.DisplayRectangle
        Dim children As List(Of Control) = group.Controls.Cast(Of Control)().OrderBy(Function(c) c.Top).ToList()
        Dim left As Integer = group.Width * cx \ 100
        Dim top As Integer = inner.Top + group.Height * cy \ 100
        Dim row As Integer = Math.Min(area.Height * ch \ 100, (inner.Bottom - top) \ children.Count)
        For i As Integer = 0 To children.Count - 1
            children(i).Bounds = New Rectangle(left, top + i * row, Math.Min(area.Width * cw \ 100, inner.Right - left), row)
        Next
    End Sub
End Class
