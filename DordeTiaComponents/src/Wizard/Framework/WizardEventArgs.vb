Namespace Wizard.Framework

    ''' <summary>
    ''' Arguments of the wizard's Next and Back events. A handler sets AllowPageChange to False to
    ''' keep the current page, or sets NewTabIndex to another page's index to go there instead of
    ''' the usual next or previous page. NewTabIndex starts as the current index, meaning "no
    ''' choice made".
    ''' </summary>
    Public Class WizardEventArgs
        Inherits System.EventArgs

        Private _allowPageChange As Boolean = True
        Private _newTabIndex As Integer

        Public Sub New(ByVal currentIndex As Integer, ByVal headerTitle As String)
            _newTabIndex = currentIndex
        End Sub

        Public Property AllowPageChange() As Boolean
            Get
                Return _allowPageChange
            End Get
            Set(ByVal value As Boolean)
                _allowPageChange = value
            End Set
        End Property

        Public Property NewTabIndex() As Integer
            Get
                Return _newTabIndex
            End Get
            Set(ByVal value As Integer)
                _newTabIndex = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Arguments of the wizard's PageChanged event: the index of the page now shown.
    ''' </summary>
    Public Class PageChangedEventArgs
        Inherits System.EventArgs

        Private _pageIndex As Integer

        Public Sub New(ByVal pageIndex As Integer)
            _pageIndex = pageIndex
        End Sub

        Public ReadOnly Property PageIndex() As Integer
            Get
                Return _pageIndex
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Custom: Help at the left, the other buttons at the right. Wizard97: all buttons at the
    ''' right, Next doubling as Finish.
    ''' </summary>
    Public Enum ButtonLayoutKind
        Custom = 0
        Wizard97 = 1
    End Enum

End Namespace
