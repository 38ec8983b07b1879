''' <summary>
''' Event data for one grid cell: its row, column and Boolean enable value, filled by the
''' constructor and still writable afterwards.
''' </summary>
Public Class DataGridEnableEventArgs
    Inherits System.EventArgs
    ''' <summary>
    ''' Arguments come in the order row then column.
    ''' </summary>
    Public Sub New(ByVal row As Integer, ByVal col As Integer, ByVal val As Boolean)
        Me.Row = row
        Me.Column = col
        EnableValue = val
    End Sub
    Public Property Column As Integer
    Public Property Row As Integer
    Public Property EnableValue As Boolean
End Class
