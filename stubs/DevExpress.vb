' Stand-in for DevExpress's grid column (DevExpress is not served); the library calls none of its
' members, so it is an empty class.
Namespace DevExpress.XtraGrid.Columns
Public Class GridColumn
End Class
End Namespace
