Partial Friend NotInheritable Class PaymentForm

    Private Shared m_vb6FormDefInstance As PaymentForm
    Private Shared m_InitializingDefInstance As Boolean
    Private m_IsLoading As Boolean
    Private m_PropertyName As String
    Private m_UnitNo As String
    Private m_TenantIndex As Integer

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                ' The instance built while the shared default is being created becomes that
                ' default.
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Opens as an MDI child, so the parent window is shown too.
        Me.MdiParent = TenantMngr.NET.Startup.DefInst
        TenantMngr.NET.Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' The shared instance Startup's OpenLedgerForm shows, built again once closed (the default-instance
    ''' fields above are the ones Adjustments' DefInstance uses).
    ''' </summary>
    Public Shared Function GetInstance() As PaymentForm
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New PaymentForm()
            m_InitializingDefInstance = False
        End If
        Return m_vb6FormDefInstance
    End Function

End Class
