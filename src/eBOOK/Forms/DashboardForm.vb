' Stands in for the suite's dashboard viewer, a renderer that is not rebuilt here: it shows the
' dashboard's Id and name and the answers it was run with in plain Windows Forms controls.
Imports LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects.InternalBooks

Namespace eBOOK.Forms
Public Class DashboardForm
    Inherits System.Windows.Forms.Form

    Private lblDashboard As New Label With {.Name = "lblDashboard", .Dock = DockStyle.Top, .Height = 30}
    Private lstAnswers As New ListBox With {.Name = "lstAnswers", .Dock = DockStyle.Fill}

    Public Property DashboardInfo As CLS_DashboardInfo
    Public Property Answers As ArrayList

    Public Sub New()
        Me.ClientSize = New Size(400, 250)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Controls.AddRange(New Control() {lstAnswers, lblDashboard})
    End Sub

    Private Sub DashboardForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        lblDashboard.Text = String.Format("Dashboard {0}: {1}", DashboardInfo.Id, DashboardInfo.Name)
        If Answers IsNot Nothing Then lstAnswers.Items.AddRange(Answers.ToArray())
    End Sub
End Class
End Namespace
