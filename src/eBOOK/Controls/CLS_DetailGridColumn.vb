Imports LORVAVEX.MINETRA.CoreFoundation.eBook.Interfaces
Imports LORVAVEX.MINETRA.CoreFoundation.Common.EntityObjects

Namespace eBook.Controls

Public Class CLS_DetailGridColumn
    Inherits DevExpress.XtraGrid.Columns.GridColumn
    Implements iField

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property AutomaticSpecialFunction As Boolean Implements iField.AutomaticSpecialFunction

    ''' <summary>
    '''  Atributo válido par eBook obsoleto.
    ''' </summary>
    Public Property BaseField As Integer Implements iField.BaseField

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property BindingBookName As String Implements iField.BindingBookName

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property BindingField As String Implements iField.BindingField

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property BindingTable As Integer Implements iField.BindingTable

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property CalculationOrder As Integer Implements iField.CalculationOrder

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Coord_X As Integer Implements iField.Coord_X

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Coord_Y As Integer Implements iField.Coord_Y

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property DefaultValue As String Implements iField.DefaultValue

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Definitive As Boolean Implements iField.Definitive

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Description As String Implements iField.Description

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property DisplayFormat As String Implements iField.DisplayFormat

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Documentation As String Implements iField.Documentation

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property EnvironmentVariable As CLS_EnvironmentVariables.eVariable Implements iField.EnvironmentVariable

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property FieldName As String Implements iField.FieldName

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property FieldType As String Implements iField.FieldType

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property FilterField As String Implements iField.FilterField

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Formula As String Implements iField.Formula

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property HelpId As Integer Implements iField.HelpId

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property HelpName As String Implements iField.HelpName

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Hide As Boolean Implements iField.Hide

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property ActualizaChecka As Boolean Implements iField.ActualizaChecka

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property HourType As Boolean Implements iField.HourType

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Id As Integer Implements iField.Id

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property IsEmail As Boolean Implements iField.IsEmail

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property IsKeyField As Boolean Implements iField.IsKeyField

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property IsMandatory As Boolean Implements iField.IsMandatory

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property IsPassword As Boolean Implements iField.IsPassword

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property IsTotalizable As Boolean Implements iField.IsTotalizable

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Length As Integer Implements iField.Length

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Letter As String Implements iField.Letter

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property LinkToBook As Integer Implements iField.LinkToBook

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property LinkToBookName As String Implements iField.LinkToBookName

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property MultiLine As Boolean Implements iField.MultiLine

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Multiple As Boolean Implements iField.Multiple

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property PageIndex As Integer Implements iField.PageIndex

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property ParentField As String Implements iField.ParentField

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property PasswordTable As Integer Implements iField.PasswordTable

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property [ReadOnly] As Boolean Implements iField.[ReadOnly]

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property SectionType As Char Implements iField.SectionType

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property SpecialFunction As String Implements iField.SpecialFunction

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property SpecialValidation As String Implements iField.SpecialValidation

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property TabIndex As Integer Implements iField.TabIndex

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property TemplateId As Integer Implements iField.TemplateId

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Unique As Boolean Implements iField.Unique

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Validation As String Implements iField.Validation

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property View As Integer Implements iField.View

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property WebService As String Implements iField.WebService

    ''' <summary>
    '''  Atributo válido para eBook obsoleto.
    ''' </summary>
    Public Property Width As Integer Implements iField.Width
End Class

End Namespace
