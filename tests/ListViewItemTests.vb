Imports LORVAVEX.MINETRA.WinForms.eBOOK

Public Class ListViewItemTests
    <Fact>
    Public Sub AddsTemplateFieldsFromControlsAndColumns()
        Dim lst As New ListView
        Dim fromControl As New CLS_ListViewItem(False)
        ' Width comes from the source control here and from the column below, and the test checks
        ' both are copied.
        fromControl.setPropertiesAsThisControl(New CLS_Controles With {.Descripcion = "Cliente", .TipoCampo = "Lista Seleccion", .Width = 80})
        fromControl.addItem(lst)
        Dim fromColumn As New CLS_ListViewItem(False)
        fromColumn.setPropertiesAsThisColumn(New CLS_TextBoxColumn With {.Descripcion = "Fecha", .TipoCampo = "Condicional", .NombreColumna = "colFecha", .Width = 90})
        fromColumn.addItem(lst)

        Assert.Equal({"Cliente", "Fecha"}, lst.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        ' Lista Seleccion gives icon 1 and Condicional gives 3, matching MainForm's color order.
        Assert.Equal({1, 3}, lst.Items.Cast(Of ListViewItem).Select(Function(i) i.ImageIndex))
        Assert.Equal({"Plantilla", "Plantilla"}, lst.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Assert.Equal({80, 90}, {fromControl.Width, fromColumn.Width})
        Assert.Equal(String.Empty, fromControl.NombreColumna)
        Assert.Equal("colFecha", fromColumn.NombreColumna)
        ' A ListViewItem already in a ListView cannot be added again, so a second addItem throws
        ' ArgumentException.
        Assert.Throws(Of ArgumentException)(Sub() fromControl.addItem(lst))
    End Sub

    <Theory>
    <InlineData("Entrada", 0)>
    <InlineData("Entrada  ", 0)>
    <InlineData("Lista Seleccion", 1)>
    <InlineData("Multiseleccion", 2)>
    <InlineData("Condicional", 3)>
    <InlineData("Fecha", 4)>
    Public Sub IconFollowsFieldType(ByVal tipo As String, ByVal icon As Integer)
        Dim item As New CLS_ListViewItem(False)
        item.setPropertiesAsThisControl(New CLS_Controles With {.TipoCampo = tipo})
        item.addItem(New ListView)
        Assert.Equal(icon, item.ImageIndex)
    End Sub
End Class
