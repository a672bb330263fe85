' Fills a form's editors from the first row of a DataTable, using each control's Tag as the column
' name. LoadForm walks the form's top-level controls and hands any control without a Tag to
' ParcourControls. ParcourControls applies the same type-by-type assignment to that control's
' children and calls itself for untagged children of its own. Both read only row 0, so the caller
' passes a table whose first row has a column for every Tag in use. The two methods treat DBNull
' differently for a few types, notably ComboBoxEx and TextEdit.
Imports DevComponents
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.Controls
Imports DevExpress.XtraEditors
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Module InterfaceModule

    ''' <summary>
    ''' A control with a non-empty Tag is treated as a bound field and is never searched for
    ''' children. A control with a missing or empty Tag is treated as a container. Example: a
    ''' GroupBox with no Tag holding a TextBox tagged "Nom" gets that TextBox filled from column
    ''' Nom.
    ''' </summary>
    Sub LoadForm(ByRef Forme As DevExpress.XtraEditors.XtraForm, TableT As DataTable)
        Dim cmBox As New DevComponents.DotNetBar.Controls.ComboBoxEx
        For Each Ctr As Control In Forme.Controls
            ' Tag is an Object compared late-bound with a string, so a Tag of Nothing counts as
            ' empty here and the control goes to the Else branch.
            If Ctr.Tag <> "" Then
                ' Types are matched by their exact full name, so a subclass of a listed control
                ' matches no branch. Being tagged, such a control is then left untouched and its
                ' children are not visited.
                If Ctr.GetType.ToString = "System.Windows.Forms.PictureBox" Then
                    Dim Pic As System.Windows.Forms.PictureBox = DirectCast(Ctr, System.Windows.Forms.PictureBox)
                    ' With an empty table the picture is left as it was.
                    If TableT.Rows.Count > 0 Then
                        If IsNothing(TableT(0).Item(Ctr.Tag.ToString)) = False AndAlso IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                            ' The column is expected to hold a Byte() with an encoded image, and
                            ' Length is resolved late-bound on that array. The stream wraps the
                            ' same array and the Write copies those bytes onto themselves, which
                            ' moves Position to the end, so it must be reset to 0 before decoding.
                            Using MS As MemoryStream = New MemoryStream(CType(TableT(0).Item(Ctr.Tag.ToString), Byte()), 0, TableT(0).Item(Ctr.Tag.ToString).Length)
                                MS.Write(CType(TableT(0).Item(Ctr.Tag.ToString), Byte()), 0, TableT(0).Item(Ctr.Tag.ToString).Length)
                                MS.Position = 0
                                ' GDI+ needs the source stream to stay open for the life of an
                                ' Image loaded from it. Copying into a new Bitmap gives a picture
                                ' that owns its pixels, so both the stream and the temporary image
                                ' can be disposed when the Using blocks end.
                                Using streamImage As Image = Image.FromStream(MS, True)
                                    Pic.Image = New Bitmap(streamImage)
                                End Using
                            End Using
                        End If
                    End If
                ElseIf Ctr.GetType.ToString = "DevComponents.Editors.DoubleInput" Then
                    Dim text As DevComponents.Editors.DoubleInput = DirectCast(Ctr, DevComponents.Editors.DoubleInput)
                    ' DBNull becomes 0, and any other value is converted late-bound to the
                    ' control's numeric Value. For example, a column holding 12.5 shows 12.5.
                    text.Value = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString), 0)
                ElseIf Ctr.GetType.ToString = "DevComponents.Editors.IntegerInput" Then
                    Dim text As DevComponents.Editors.IntegerInput = DirectCast(Ctr, DevComponents.Editors.IntegerInput)
                    text.Value = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString), 0)
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.Label" Then
                    Dim text As System.Windows.Forms.Label = DirectCast(Ctr, System.Windows.Forms.Label)
                    ' DBNull shows as an empty string and anything else through its ToString. For
                    ' example, a decimal 3.5 displays in the current culture's number format.
                    text.Text = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString).ToString, "")
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.TextBox" Then
                    Dim text As System.Windows.Forms.TextBox = DirectCast(Ctr, System.Windows.Forms.TextBox)
                    text.Text = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString).ToString, "")
                ElseIf Ctr.GetType.ToString = "DevComponents.DotNetBar.Controls.ComboBoxEx" Then
                    cmBox = DirectCast(Ctr, DevComponents.DotNetBar.Controls.ComboBoxEx)
                    ' Selects the item whose text exactly matches the column's text.
                    ' FindStringExact returns -1 when nothing matches, which clears the selection.
                    ' DBNull gives empty text, so it clears the selection too unless an item with
                    ' empty text exists.
                    cmBox.SelectedIndex = cmBox.FindStringExact(TableT(0).Item(Ctr.Tag.ToString).ToString)
                ElseIf Ctr.GetType.ToString = "DevExpress.XtraEditors.TextEdit" Then
                    Dim text As DevExpress.XtraEditors.TextEdit = DirectCast(Ctr, DevExpress.XtraEditors.TextEdit)
                    ' No DBNull test is needed here, because DBNull.ToString yields an empty
                    ' string and a null column therefore clears the editor.
                    text.Text = TableT(0).Item(Ctr.Tag.ToString).ToString
                ElseIf Ctr.GetType.ToString = "DevComponents.DotNetBar.Controls.TextBoxX" Then
                    Dim text As DevComponents.DotNetBar.Controls.TextBoxX = DirectCast(Ctr, DevComponents.DotNetBar.Controls.TextBoxX)
                    text.Text = TableT(0).Item(Ctr.Tag.ToString).ToString
                ElseIf Ctr.GetType.ToString = "DevExpress.XtraEditors.DateEdit" Then
                    Dim text As DevExpress.XtraEditors.DateEdit = DirectCast(Ctr, DevExpress.XtraEditors.DateEdit)
                    ' A DBNull date leaves the editor's previous date in place rather than
                    ' clearing it, so a form reused for another record keeps the last date shown.
                    ' The DateTimePicker branch below follows the same rule.
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then text.DateTime = TableT(0).Item(Ctr.Tag.ToString)
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.DateTimePicker" Then
                    Dim text As System.Windows.Forms.DateTimePicker = DirectCast(Ctr, System.Windows.Forms.DateTimePicker)
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        text.Value = TableT(0).Item(Ctr.Tag.ToString)
                    End If
                ElseIf Ctr.GetType.ToString = "DevExpress.XtraEditors.CheckEdit" Then
                    Dim cb As DevExpress.XtraEditors.CheckEdit = DirectCast(Ctr, DevExpress.XtraEditors.CheckEdit)
                    ' DBNull reads as unchecked, and a non-null value is converted late-bound to
                    ' Boolean. For example, 1 becomes True and 0 becomes False.
                    cb.Checked = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString), False)
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.CheckBox" Then
                    Dim cb As System.Windows.Forms.CheckBox = DirectCast(Ctr, System.Windows.Forms.CheckBox)
                    cb.Checked = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString), False)
                End If
            Else
                ' The untagged control's children are filled by ParcourControls, which keeps
                ' descending through further untagged levels.
                ParcourControls(Ctr, TableT)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Applies the same field mapping as LoadForm to one container's children and calls itself for
    ''' every untagged child, so controls at any nesting depth are reached. Combo boxes get Text
    ''' here instead of a selected index, and TextEdit and TextBoxX test DBNull explicitly.
    ''' </summary>
    Private Sub ParcourControls(ByRef Cntr As Control, TableT As DataTable)
        Dim chk As New System.Windows.Forms.CheckBox
        Dim cmBox As New DevComponents.DotNetBar.Controls.ComboBoxEx
        For Each Ctr As Control In Cntr.Controls
            If Ctr.Tag <> "" Then
                If Ctr.GetType.ToString = "System.Windows.Forms.PictureBox" Then
                    Dim Pic As System.Windows.Forms.PictureBox = DirectCast(Ctr, System.Windows.Forms.PictureBox)
                    ' The DBNull test comes before the Nothing test here. A DBNull column leaves
                    ' the picture's current image in place.
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        If TableT(0).Item(Ctr.Tag.ToString) IsNot Nothing Then
                            Using MS As MemoryStream = New MemoryStream(CType(TableT(0).Item(Ctr.Tag.ToString), Byte()), 0, TableT(0).Item(Ctr.Tag.ToString).Length)
                                MS.Write(CType(TableT(0).Item(Ctr.Tag.ToString), Byte()), 0, TableT(0).Item(Ctr.Tag.ToString).Length)
                                MS.Position = 0
                                Using streamImage As Image = Image.FromStream(MS, True)
                                    Pic.Image = New Bitmap(streamImage)
                                End Using
                            End Using
                        End If
                    End If
                ElseIf Ctr.GetType.ToString = "DevComponents.Editors.DoubleInput" Then
                    Dim text As DevComponents.Editors.DoubleInput = DirectCast(Ctr, DevComponents.Editors.DoubleInput)
                    text.Value = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString), 0)
                ElseIf Ctr.GetType.ToString = "DevComponents.Editors.IntegerInput" Then
                    Dim text As DevComponents.Editors.IntegerInput = DirectCast(Ctr, DevComponents.Editors.IntegerInput)
                    text.Value = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString), 0)
                ElseIf Ctr.GetType.ToString = "DevComponents.DotNetBar.Controls.ComboBoxEx" Then
                    cmBox = DirectCast(Ctr, DevComponents.DotNetBar.Controls.ComboBoxEx)
                    ' Text is assigned directly rather than through FindStringExact, and a DBNull
                    ' column sets it to an empty string.
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        cmBox.Text = TableT(0).Item(Ctr.Tag.ToString).ToString
                    Else
                        cmBox.Text = ""
                    End If
                ElseIf Ctr.GetType.ToString = "DevExpress.XtraEditors.TextEdit" Then
                    Dim text As DevExpress.XtraEditors.TextEdit = DirectCast(Ctr, DevExpress.XtraEditors.TextEdit)
                    ' Here DBNull is tested explicitly, though the result matches LoadForm's,
                    ' where DBNull.ToString also gives an empty string.
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        text.Text = TableT(0).Item(Ctr.Tag.ToString).ToString
                    Else
                        text.Text = ""
                    End If
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.Label" Then
                    Dim text As System.Windows.Forms.Label = DirectCast(Ctr, System.Windows.Forms.Label)
                    text.Text = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString).ToString, "")
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.TextBox" Then
                    Dim text As System.Windows.Forms.TextBox = DirectCast(Ctr, System.Windows.Forms.TextBox)
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        text.Text = TableT(0).Item(Ctr.Tag.ToString).ToString
                    Else
                        text.Text = ""
                    End If
                ElseIf Ctr.GetType.ToString = "DevComponents.DotNetBar.Controls.TextBoxX" Then
                    Dim text As DevComponents.DotNetBar.Controls.TextBoxX = DirectCast(Ctr, DevComponents.DotNetBar.Controls.TextBoxX)
                    text.Text = If(IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False, TableT(0).Item(Ctr.Tag.ToString).ToString, "")
                ElseIf Ctr.GetType.ToString = "DevExpress.XtraEditors.DateEdit" Then
                    Dim text As DevExpress.XtraEditors.DateEdit = DirectCast(Ctr, DevExpress.XtraEditors.DateEdit)
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        text.DateTime = TableT(0).Item(Ctr.Tag.ToString)
                    End If
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.DateTimePicker" Then
                    Dim text As System.Windows.Forms.DateTimePicker = DirectCast(Ctr, System.Windows.Forms.DateTimePicker)
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        text.Value = TableT(0).Item(Ctr.Tag.ToString)
                    End If
                ElseIf Ctr.GetType.ToString = "DevExpress.XtraEditors.CheckEdit" Then
                    Dim cb As DevExpress.XtraEditors.CheckEdit = DirectCast(Ctr, DevExpress.XtraEditors.CheckEdit)
                    ' DBNull unchecks the box, and other values go through the same late-bound
                    ' Boolean conversion as in LoadForm.
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        cb.Checked = TableT(0).Item(Ctr.Tag.ToString)
                    Else
                        cb.Checked = False
                    End If
                ElseIf Ctr.GetType.ToString = "System.Windows.Forms.CheckBox" Then
                    chk = DirectCast(Ctr, System.Windows.Forms.CheckBox)
                    If IsDBNull(TableT(0).Item(Ctr.Tag.ToString)) = False Then
                        chk.Checked = TableT(0).Item(Ctr.Tag.ToString)
                    Else
                        chk.Checked = False
                    End If
                End If
            Else
                ' Recursion stops at controls with no children, because the loop body then never
                ' runs.
                ParcourControls(Ctr, TableT)
            End If
        Next
    End Sub

End Module
