' Stand-in for Microsoft.Reporting.WinForms (the Microsoft ReportViewer control, Windows only, with its
' .rdlc report renderer). The .rdlc layouts are not in the repository and no renderer is rebuilt here:
' RefreshReport shows the rows of each data source in LocalReport.DataSources in a tab named after it,
' so the user sees the data the report was given. Only the members the report forms use.
' PageSettings, Margins, PaperSize and Warning are not declared here: the forms use System.Drawing.Printing's.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private ReadOnly lblTitulo As New Label()
        Private ReadOnly tabDatos As New TabControl()
        Private pageSettings As System.Drawing.Printing.PageSettings

        Public Sub New()
            lblTitulo.Dock = DockStyle.Top
            lblTitulo.Height = 24
            lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            tabDatos.Dock = DockStyle.Fill
            Me.Controls.Add(tabDatos)
            Me.Controls.Add(lblTitulo)
        End Sub

        Public ReadOnly Property LocalReport() As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ' Kept for the print layout; nothing is printed by the stand-in.
        Public Sub SetPageSettings(ByVal pageSettings As System.Drawing.Printing.PageSettings)
            Me.pageSettings = pageSettings
        End Sub

        ' One tab per data source, titled "DataSetN - table", with a read-only grid over its rows.
        Public Sub RefreshReport()
            lblTitulo.Text = "Informe: " & _localReport.ReportEmbeddedResource
            tabDatos.TabPages.Clear()
            For Each rds As ReportDataSource In _localReport.DataSources
                Dim titulo As String = rds.Name
                Dim bs As BindingSource = TryCast(rds.Value, BindingSource)
                If bs IsNot Nothing AndAlso bs.DataMember <> "" Then titulo &= " - " & bs.DataMember
                Dim grid As New DataGridView()
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.DataSource = rds.Value
                Dim pagina As New TabPage(titulo)
                pagina.Controls.Add(grid)
                tabDatos.TabPages.Add(pagina)
            Next
        End Sub
    End Class

    Public Class LocalReport
        Private ReadOnly _dataSources As New ReportDataSourceCollection()

        Public ReadOnly Property DataSources() As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ' Name of the .rdlc layout, e.g. "BRIMETIA.Abonos.rdlc"; shown as the report title.
        Public Property ReportEmbeddedResource() As String
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public Class ReportDataSource
        Public Property Name() As String
        Public Property Value() As Object
    End Class

End Namespace
