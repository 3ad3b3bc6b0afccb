Public Class StarPictureBox
    Inherits PictureBox
End Class

Public Class InfoLabel
    Inherits Label
End Class

Public Class HyperlinkLabel
    Inherits LinkLabel
End Class

Public Class Panel
    Inherits System.Windows.Forms.Panel
End Class

Public Class OptionCheckBox
    Inherits CheckBox
End Class

Public Class CheckMarkIcon
    Inherits PictureBox
End Class

Public Class ActionButton
    Inherits Button
End Class

Public Class ProgressMeter
    Inherits ProgressBar
End Class

''' <summary>
''' The proxy list: a ListView whose rows are rewritten in place, so a row keeps its index.
''' </summary>
Public Class ListItemInserter
    Inherits ListView

    Public Function GetItems() As ListViewItemCollection
        Return Items
    End Function

    ''' <summary>
    ''' Copies the text and sub-items of row, with their colours, into the row at index.
    ''' </summary>
    Public Sub SetItem(index As Integer, row As ListViewItem)
        Dim target As ListViewItem = Items(index)
        For i As Integer = 0 To row.SubItems.Count - 1
            If i >= target.SubItems.Count Then target.SubItems.Add("")
            target.SubItems(i).Text = row.SubItems(i).Text
            target.SubItems(i).ForeColor = row.SubItems(i).ForeColor
        Next
    End Sub
End Class
