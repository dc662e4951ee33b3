Namespace Wizard.Framework

    ''' <summary>
    ''' One page of a DordeTiaWizard. Pages fill the wizard above its button strip; the wizard
    ''' shows a page by bringing it to the front. PreviousPage is the index of the page that Next
    ''' came from (-1 until then), which Back returns to.
    ''' </summary>
    <System.ComponentModel.ToolboxItem(False)> _
    Public Class WizardPage
        Inherits System.Windows.Forms.Panel

        Private _previousPage As Integer = -1
        Private _headerTitle As String = ""

        Public Sub New()
            MyBase.New()
            Me.Dock = DockStyle.Fill
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public Property PreviousPage() As Integer
            Get
                Return _previousPage
            End Get
            Set(ByVal value As Integer)
                _previousPage = value
            End Set
        End Property

        <System.ComponentModel.Category("Appearance")> _
        Public Property HeaderTitle() As String
            Get
                Return _headerTitle
            End Get
            Set(ByVal value As String)
                _headerTitle = value
            End Set
        End Property

    End Class

End Namespace
