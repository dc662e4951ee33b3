' Stand-in for DataDynamics.ActiveReports (the report engine), not rebuilt: only the members the
' program's report classes use, so that they compile. LoadLayout refuses: no engine and no layout
' is here, and nothing in the program creates a report.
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

        ''' <summary>No report engine is here: a layout can't be loaded.</summary>
        Public Sub LoadLayout(ByVal type As Type, ByVal resourceName As String)
            Throw New NotSupportedException("No report engine is available to load " & resourceName)
        End Sub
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
