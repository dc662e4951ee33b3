' Dialog that edits one row of the list view returned by Unit.DefInstance.GetListView2(). Save
' writes seven text boxes into that row and closes the dialog, and Close only closes it. The row
' index is read from Unit.DefInstance._lastUpdateTicks, so that value must hold the target row
' before Save is clicked.
Option Strict Off
Option Explicit On
Partial Public Class IncludeInfo
#Region "Windows Form Designer generated code "
    'Usa Def Instance per referirsi a una copia predefinita di questo 
    'Windows Form. Dato che questa è una classe condivisa.
    Private Shared m_vb6FormDefInstance As IncludeInfo
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As IncludeInfo
        Get
            ' The form is rebuilt when none exists or the last one was closed and disposed, so
            ' callers always get a live instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New IncludeInfo()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As IncludeInfo)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region


    Private Sub Close_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Close_Button.Click
        Try
            Me.Close()
            Exit Sub
        Catch ex As Exception

        End Try
    End Sub


   
    Private Sub Save_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save_Button.Click
        Try
            Dim i As Integer
            ' If CInt overflows or the index has no row, the error is swallowed, nothing later
            ' runs and the dialog stays open.
            i = CInt(Unit.DefInstance._lastUpdateTicks)
            ' Subitems 1 to 7 receive Acquired, warrantyExpires, WarrantyWork, SerialNumber,
            ' ModelNumber, InHouse and Color, in that order. A row with fewer subitems stops
            ' partway, keeping the earlier writes.
            Unit.DefInstance.GetListView2().Items(i).SubItems(1).Text = Me.Acquired.Text
            Unit.DefInstance.GetListView2().Items(i).SubItems(2).Text = Me.warrantyExpires.Text
            Unit.DefInstance.GetListView2().Items(i).SubItems(3).Text = Me.WarrantyWork.Text
            Unit.DefInstance.GetListView2().Items(i).SubItems(4).Text = Me.SerialNumber.Text
            Unit.DefInstance.GetListView2().Items(i).SubItems(5).Text = Me.ModelNumber.Text
            Unit.DefInstance.GetListView2().Items(i).SubItems(6).Text = Me.InHouse.Text
            Unit.DefInstance.GetListView2().Items(i).SubItems(7).Text = Me.Color.Text
            Me.Close()
            Exit Sub
        Catch ex As Exception

        End Try
    End Sub
End Class
