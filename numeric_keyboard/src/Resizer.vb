''' <summary>
''' Keeps the controls of a container in proportion when the container is resized.
''' </summary>
Public Class Resizer
    Private ReadOnly bounds As New Dictionary(Of Control, RectangleF)

    ''' <summary>Records each control's bounds as a fraction of its container's size.</summary>
    Public Sub FindAllControls(container As Control)
        Dim w = Math.Max(container.ClientSize.Width, 1), h = Math.Max(container.ClientSize.Height, 1)
        For Each c As Control In container.Controls
            bounds(c) = New RectangleF(c.Left / w, c.Top / h, c.Width / w, c.Height / h)
            FindAllControls(c)
        Next
    End Sub

    ''' <summary>Scales the recorded controls to the container's current size.</summary>
    Public Sub ResizeAllControls(container As Control)
        Dim w = container.ClientSize.Width, h = container.ClientSize.Height
        For Each c As Control In container.Controls
            Dim r As RectangleF
            If bounds.TryGetValue(c, r) Then
                c.SetBounds(CInt(r.X * w), CInt(r.Y * h), CInt(r.Width * w), CInt(r.Height * h))
                ResizeAllControls(c)
            End If
        Next
    End Sub
End Class
