' Stand-in for Microsoft's ReportViewer WinForms control (Microsoft.Reporting.WinForms), which cannot be had here.
' It is no report renderer: RefreshReport loads the embedded report definition named by
' LocalReport.ReportEmbeddedResource, reads the report's data set names from it and shows the rows of each
' data source plainly, one read-only grid per data set under a label with its name.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Xml

Public Class ReportViewer
    Inherits Control

    Private ReadOnly pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True,
                                                        .FlowDirection = FlowDirection.TopDown, .WrapContents = False}

    ''' <summary>
    ''' The library's LocalReport also offers ReportPath, parameters and rendering; this one has
    ''' only DataSources and ReportEmbeddedResource.
    ''' </summary>
    Public ReadOnly Property LocalReport As New LocalReport

    Public Sub New()
        Controls.Add(pages)
    End Sub

    Public Sub RefreshReport()
        pages.Controls.Clear()
        Dim resource As String = LocalReport.ReportEmbeddedResource
        Dim definition As Stream = Nothing
        For Each a As Assembly In New Assembly() {Assembly.GetEntryAssembly()}.Concat(AppDomain.CurrentDomain.GetAssemblies())
            If a IsNot Nothing AndAlso Not a.IsDynamic Then definition = a.GetManifestResourceStream(resource)
            If definition IsNot Nothing Then Exit For
        Next
        If definition Is Nothing Then
            ShowError("未指定报表 '" & resource & "' 的报表定义。")
            Return
        End If
        Dim report As New XmlDocument
        Using definition
            report.Load(definition)
        End Using
        Dim ns As New XmlNamespaceManager(report.NameTable)
        ns.AddNamespace("r", report.DocumentElement.NamespaceURI)
        For Each dataSet As XmlElement In report.SelectNodes("/r:Report/r:DataSets/r:DataSet", ns)
            Dim dataSetName As String = dataSet.GetAttribute("Name")
            Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
            If source Is Nothing Then
                pages.Controls.Clear()
                ShowError("尚未提供数据源 '" & dataSetName & "' 的数据源实例。")
                Return
            End If
            pages.Controls.Add(New Label With {.Text = dataSetName, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold)})
            Dim grid As New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                                               .RowHeadersVisible = False, .Width = pages.ClientSize.Width - 30}
            AddHandler grid.DataBindingComplete,
                Sub() grid.Height = grid.ColumnHeadersHeight + grid.Rows.Count * grid.RowTemplate.Height +
                                    SystemInformation.HorizontalScrollBarHeight + 4
            pages.Controls.Add(grid)
            grid.DataSource = source.Value
        Next
    End Sub

    Private Sub ShowError(ByVal message As String)
        pages.Controls.Add(New Label With {.Text = "本地报表处理期间出错。" & vbCrLf & message, .AutoSize = True, .ForeColor = Color.Red})
    End Sub
End Class

Public Class LocalReport
    Public ReadOnly Property DataSources As New ReportDataSourceCollection
    Public Property ReportEmbeddedResource As String
End Class

Public Class ReportDataSourceCollection
    Inherits Collection(Of ReportDataSource)
End Class

''' <summary>
''' The library class also has a constructor taking the name and the value; here both can only be
''' set through the properties.
''' </summary>
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class
