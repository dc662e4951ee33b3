' Stand-in for DataDynamics.ActiveReports (the report engine), not rebuilt: only the members the
' program's report classes use. A report loads its layout from a manifest resource of the given
' type's assembly; the layout this stand-in reads is plain XML that it defines itself:
'   <Layout><Section Type="PageHeader|Detail|PageFooter|GroupHeader|GroupFooter" Name="...">
'     <Control Type="Label|TextBox|Line|RichTextBox"/>...</Section>...</Layout>
' The program ships no layout, so no report can be built from it here.
Namespace DataDynamics.ActiveReports

    Public Class ActiveReport
        Private ReadOnly _sections As New SectionCollection()

        Public Sub New()
        End Sub

        Public Property DataSource As Object

        Public ReadOnly Property Sections As SectionCollection
            Get
                Return _sections
            End Get
        End Property

        ''' <summary>Reads the sections and their controls from the layout resource.</summary>
        Public Sub LoadLayout(ByVal type As Type, ByVal resourceName As String)
            Dim stream As System.IO.Stream = type.Assembly.GetManifestResourceStream(resourceName)
            If stream Is Nothing Then
                Throw New ArgumentException("Report layout resource not found: " & resourceName, "resourceName")
            End If
            Dim doc As New System.Xml.XmlDocument()
            Using stream
                doc.Load(stream)
            End Using
            _sections.Clear()
            For Each node As System.Xml.XmlElement In doc.GetElementsByTagName("Section")
                Dim section As Section = CreateSection(node.GetAttribute("Type"))
                section.Name = node.GetAttribute("Name")
                For Each child As System.Xml.XmlElement In node.GetElementsByTagName("Control")
                    section.Controls.Add(CreateControl(child.GetAttribute("Type")))
                Next
                _sections.Add(section)
            Next
        End Sub

        Private Shared Function CreateSection(ByVal kind As String) As Section
            Select Case kind
                Case "PageHeader" : Return New PageHeader()
                Case "PageFooter" : Return New PageFooter()
                Case "GroupHeader" : Return New GroupHeader()
                Case "GroupFooter" : Return New GroupFooter()
                Case "Detail" : Return New Detail()
            End Select
            Throw New FormatException("Unknown report section type: " & kind)
        End Function

        Private Shared Function CreateControl(ByVal kind As String) As ReportControl
            Select Case kind
                Case "Label" : Return New Label()
                Case "TextBox" : Return New TextBox()
                Case "Line" : Return New Line()
                Case "RichTextBox" : Return New RichTextBox()
            End Select
            Throw New FormatException("Unknown report control type: " & kind)
        End Function
    End Class

    Public Class SectionCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, Section)

        Protected Overrides Function GetKeyForItem(ByVal item As Section) As String
            Return item.Name
        End Function
    End Class

    Public MustInherit Class Section
        Private ReadOnly _controls As New List(Of ReportControl)

        Public Property Name As String

        Public ReadOnly Property Controls As List(Of ReportControl)
            Get
                Return _controls
            End Get
        End Property

        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public MustInherit Class ReportControl
    End Class

    Public Class Label
        Inherits ReportControl
    End Class

    Public Class TextBox
        Inherits ReportControl
    End Class

    Public Class Line
        Inherits ReportControl
    End Class

    Public Class RichTextBox
        Inherits ReportControl

        ''' <summary>The text of the last file loaded.</summary>
        Public Property Text As String

        Public Sub LoadFile(ByVal fileName As String)
            Text = System.IO.File.ReadAllText(fileName)
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.DataSources

    Public Class XMLDataSource
    End Class

End Namespace
