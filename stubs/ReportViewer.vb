' Stand-in for the Microsoft.Reporting.WinForms ReportViewer control, which no package registry here
' serves. It renders no layout: it reads the embedded report definition (.rdlc) for its declared
' parameters and data set fields, and shows the parameters' values above a grid of the rows of the
' bound data source, one column a field.
Imports System.Xml

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportParameter
        Public ReadOnly Name As String
        Public ReadOnly Value As String

        ''' <summary>
        ''' The visible argument is ignored in this stub, while the library's ReportParameter keeps
        ''' it as its Visible property; the stub also holds one Value where the library holds a
        ''' Values collection.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal value As String, ByVal visible As Boolean)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name() As String
        Public Property Value() As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources() As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource() As String
        Friend ReadOnly ParameterValues As New Dictionary(Of String, String)

        Friend Function Definition() As XmlDocument
            Dim Report As New XmlDocument()
            Using Stream As IO.Stream = GetType(LocalReport).Assembly.GetManifestResourceStream(ReportEmbeddedResource)
                If Stream Is Nothing Then Throw New InvalidOperationException("The report definition '" & ReportEmbeddedResource & "' is not embedded.")
                Report.Load(Stream)
            End Using
            Return Report
        End Function

        Friend Shared Function DeclaredParameters(ByVal report As XmlDocument) As List(Of String)
            Dim Names As New List(Of String)
            For Each Parameter As XmlElement In report.GetElementsByTagName("ReportParameter")
                Names.Add(Parameter.GetAttribute("Name"))
            Next
            Return Names
        End Function

        ''' <summary>Refuses a parameter that the report does not declare.</summary>
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Dim Declared As List(Of String) = DeclaredParameters(Definition())
            For Each Parameter As ReportParameter In parameters
                If Not Declared.Contains(Parameter.Name) Then
                    Throw New ArgumentException("The report parameter '" & Parameter.Name & "' is not declared in the report.")
                End If
                ParameterValues(Parameter.Name) = Parameter.Value
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport() As New LocalReport
        Friend ReadOnly ParametersShown As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
        Friend ReadOnly RowsShown As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
                                                           .AllowUserToAddRows = False, .RowHeadersVisible = False}

        Public Sub New()
            Controls.Add(RowsShown)
            Controls.Add(ParametersShown)
        End Sub

        Public Sub RefreshReport()
            Dim Report As XmlDocument = LocalReport.Definition()
            Dim Lines As New List(Of String)
            For Each Name As String In LocalReport.DeclaredParameters(Report)
                If LocalReport.ParameterValues.ContainsKey(Name) Then Lines.Add(LocalReport.ParameterValues(Name))
            Next
            ParametersShown.Text = String.Join(Environment.NewLine, Lines)

            RowsShown.Columns.Clear()
            For Each DataSet As XmlElement In Report.GetElementsByTagName("DataSet")
                Dim Source As ReportDataSource = LocalReport.DataSources.Find(Function(s) s.Name = DataSet.GetAttribute("Name"))
                If Source Is Nothing Then Continue For
                Dim Fields As New List(Of String)
                For Each Field As XmlElement In DataSet.GetElementsByTagName("Field")
                    Fields.Add(Field.Item("DataField").InnerText)
                    RowsShown.Columns.Add(Field.GetAttribute("Name"), Field.GetAttribute("Name"))
                Next
                ' A DataTable given as the value fails this cast in the stub, though the library's
                ' ReportDataSource accepts one; here only an enumerable of objects with properties
                ' named as each field's DataField can be shown.
                For Each Item As Object In CType(Source.Value, IEnumerable)
                    Dim Properties As ComponentModel.PropertyDescriptorCollection = ComponentModel.TypeDescriptor.GetProperties(Item)
                    RowsShown.Rows.Add(Fields.ConvertAll(Function(f) Properties(f).GetValue(Item)).ToArray())
                Next
            Next
        End Sub
    End Class

End Namespace
