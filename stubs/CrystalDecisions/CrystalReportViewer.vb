' Stand-in for the Crystal Reports WinForms viewer (see Engine.vb): it shows the report's name and
' each filled table of the report's DataSet in a read-only grid, headed by the table name.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits Panel
        Dim Source As Object
        Public Property DisplayGroupTree As Boolean
        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                While Controls.Count > 0
                    Controls(0).Dispose()
                End While
                If value Is Nothing Then Exit Property
                Dim Report As ReportDocument = value
                ' The content covers the viewer, so it carries the viewer's context menu.
                Dim Tables As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 1, .ContextMenuStrip = ContextMenuStrip}
                If Report.DataSource IsNot Nothing Then
                    For Each Table As DataTable In Report.DataSource.Tables
                        ' A typed DataSet holds every table of the project; only the filled ones are shown.
                        If Table.Rows.Count = 0 Then Continue For
                        Tables.RowStyles.Add(New RowStyle(SizeType.AutoSize))
                        Tables.Controls.Add(New Label With {.Text = Table.TableName, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold)})
                        Tables.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
                        Tables.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .DataSource = Table, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .ContextMenuStrip = ContextMenuStrip})
                    Next
                End If
                Controls.Add(Tables)
                Controls.Add(New Label With {.Text = Report.GetType().Name, .Dock = DockStyle.Top, .Height = 28, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font(Font.FontFamily, 12, FontStyle.Bold), .ContextMenuStrip = ContextMenuStrip})
            End Set
        End Property
    End Class
End Namespace
