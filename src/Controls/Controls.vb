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

    Public Property zp As ImageList
        Get
            Return SmallImageList
        End Get
        Set(value As ImageList)
            SmallImageList = value
        End Set
    End Property

    Public Property zm As Boolean
        Get
            Return FullRowSelect
        End Get
        Set(value As Boolean)
            FullRowSelect = value
        End Set
    End Property

    Public Sub __n21e77aab7b6f74fbd7150045()
        BeginUpdate()
    End Sub

    Public Sub __n101ccf69beaea05215777d0c()
        EndUpdate()
    End Sub

    Public Sub __n425e9f4bd33fe508c4ee905e(text As String, width As Integer, alignment As HorizontalAlignment)
        Columns.Add(text, width, alignment)
    End Sub

    Public Sub __ncc52a47ca4a422c65cb8808f(value As Boolean)
        MultiSelect = value
    End Sub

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
