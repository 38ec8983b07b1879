Imports LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects

Namespace eBOOK
Public Class CLS_Report
    ''' <summary>
    ''' Asks the questions in order in a modal dialog owned by owner, each box filled from answers
    ''' where there is one, and returns the typed answers in question order. With no questions it
    ''' asks nothing and returns answers. Cancelar sets Cancel to False and returns answers.
    ''' </summary>
    Public Shared Function LoadReportAnswers(ByVal owner As Form, ByVal questions As List(Of CLS_ReportQuestionInfo), ByVal answers As ArrayList, ByRef Cancel As Boolean) As ArrayList
        If questions.Count = 0 Then Return answers

        Using frm As New Form With {.Text = "Parámetros", .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent, .ClientSize = New Size(380, 30 * questions.Count + 60)}
            Dim boxes As New List(Of TextBox)
            For i As Integer = 0 To questions.Count - 1
                Dim box As New TextBox With {.Name = "txtRespuesta" & i, .Location = New Point(170, 12 + 30 * i), .Width = 195}
                If answers IsNot Nothing AndAlso i < answers.Count Then box.Text = CStr(answers(i))
                frm.Controls.Add(New Label With {.Text = questions(i).Question, .Location = New Point(12, 15 + 30 * i), .Width = 150})
                frm.Controls.Add(box)
                boxes.Add(box)
            Next
            Dim btnAceptar As New Button With {.Name = "btnAceptar", .Text = "Aceptar", .DialogResult = DialogResult.OK, .Location = New Point(200, 30 * questions.Count + 20)}
            Dim btnCancelar As New Button With {.Name = "btnCancelar", .Text = "Cancelar", .DialogResult = DialogResult.Cancel, .Location = New Point(290, 30 * questions.Count + 20)}
            frm.Controls.AddRange(New Control() {btnAceptar, btnCancelar})
            frm.AcceptButton = btnAceptar
            frm.CancelButton = btnCancelar

            If frm.ShowDialog(owner) <> DialogResult.OK Then
                Cancel = False
                Return answers
            End If
            Return New ArrayList(boxes.ConvertAll(Function(b) b.Text))
        End Using
    End Function
End Class
End Namespace
