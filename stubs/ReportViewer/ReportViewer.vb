' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), which no package serves here.
' It renders no RDL: RefreshReport shows, as plain text, the embedded report's name, each parameter
' with its value and the rows of each data source, or the error that keeps the report from showing.

Public Enum ZoomMode
    FullPage
    PageWidth
End Enum

Public Class ReportDataSource
    Friend ReadOnly Name As String
    Friend ReadOnly Value As Object

    Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
        Me.Name = name
        Me.Value = dataSourceValue
    End Sub
End Class

Public Class ReportParameter
    Friend ReadOnly Name As String
    Friend ReadOnly Value As String

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class LocalReport
    Private ReadOnly m_DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
    Private ReadOnly m_Parameters As New List(Of ReportParameter)

    Public Property ReportEmbeddedResource As String

    Public ReadOnly Property DataSources As System.Collections.ObjectModel.Collection(Of ReportDataSource)
        Get
            Return m_DataSources
        End Get
    End Property

    ''' <summary>
    ''' Parameters are replaced by name without checking the report. An undeclared one shows up only
    ''' as error text at RefreshReport, whereas the library's SetParameters throws at once.
    ''' </summary>
    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        For Each parameter As ReportParameter In parameters
            m_Parameters.RemoveAll(Function(p) p.Name = parameter.Name)
            m_Parameters.Add(parameter)
        Next
    End Sub

    ''' <summary>
    ''' Refresh does nothing in this stub, while the library's version processes the report again.
    ''' Only RefreshReport updates the shown text.
    ''' </summary>
    Public Sub Refresh()
    End Sub

    ''' <summary>
    ''' The report's text, read from the assembly that embeds ReportEmbeddedResource.
    ''' </summary>
    Friend Function Render() As String
        If String.IsNullOrEmpty(ReportEmbeddedResource) Then Return ""
        Dim stream As System.IO.Stream = Nothing
        For Each candidate As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
            If candidate.IsDynamic Then Continue For
            stream = candidate.GetManifestResourceStream(ReportEmbeddedResource)
            If stream IsNot Nothing Then Exit For
        Next
        If stream Is Nothing Then Return "Error: the report '" & ReportEmbeddedResource & "' is not an embedded resource."

        Dim definition As System.Xml.Linq.XDocument
        Using stream
            definition = System.Xml.Linq.XDocument.Load(stream)
        End Using
        Dim declaredParameters = NamesOf(definition, "ReportParameter")
        Dim declaredDataSets = NamesOf(definition, "DataSet")

        Dim text As New System.Text.StringBuilder("Report: " & ReportEmbeddedResource & Environment.NewLine)
        For Each parameter As ReportParameter In m_Parameters
            If Not declaredParameters.Contains(parameter.Name) Then
                Return "Error: the parameter '" & parameter.Name & "' is not declared in the report."
            End If
            text.AppendLine(parameter.Name & " = " & parameter.Value)
        Next
        For Each source As ReportDataSource In m_DataSources
            If Not declaredDataSets.Contains(source.Name) Then
                Return "Error: the data source '" & source.Name & "' is not a data set of the report."
            End If
            text.AppendLine("Data source " & source.Name & ":")
            For Each item As Object In CType(source.Value, IEnumerable)
                Dim row As System.Data.DataRowView = TryCast(item, System.Data.DataRowView)
                If row Is Nothing Then
                    text.AppendLine(item.ToString())
                Else
                    text.AppendLine(String.Join(vbTab, row.Row.ItemArray))
                End If
            Next
        Next
        Return text.ToString()
    End Function

    Private Shared Function NamesOf(ByVal definition As System.Xml.Linq.XDocument, ByVal elementName As String) As List(Of String)
        Return definition.Descendants().Where(Function(e) e.Name.LocalName = elementName) _
            .Select(Function(e) CStr(e.Attribute("Name"))).ToList()
    End Function
End Class

Public Class ReportViewer
    Inherits System.Windows.Forms.UserControl

    Private m_LocalReport As New LocalReport()
    Private ReadOnly m_Display As New System.Windows.Forms.TextBox()

    ''' <summary>
    ''' ZoomMode is stored but never changes the plain-text display, unlike the library, where it
    ''' sets how the rendered page is scaled.
    ''' </summary>
    Public Property ZoomMode As ZoomMode = ZoomMode.FullPage

    Public Sub New()
        m_Display.Multiline = True
        m_Display.ReadOnly = True
        m_Display.ScrollBars = System.Windows.Forms.ScrollBars.Both
        m_Display.WordWrap = False
        m_Display.Dock = System.Windows.Forms.DockStyle.Fill
        Controls.Add(m_Display)
    End Sub

    Public ReadOnly Property LocalReport As LocalReport
        Get
            Return m_LocalReport
        End Get
    End Property

    Public Sub Reset()
        m_LocalReport = New LocalReport()
        RefreshReport()
    End Sub

    ''' <summary>
    ''' Shows the report's text, which Text returns too.
    ''' </summary>
    Public Sub RefreshReport()
        m_Display.Text = m_LocalReport.Render()
        Text = m_Display.Text
    End Sub
End Class
