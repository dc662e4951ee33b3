Namespace FunctionalityClass

    Partial Class MaskEdit
        Inherits System.Windows.Forms.TextBox

        'MaskEdit overrides dispose to clean up the component list.
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then

                If licenseCheck IsNot Nothing Then
                    licenseCheck.Dispose()
                    licenseCheck = Nothing
                End If


                If Not (components Is Nothing) Then
                    components.Dispose()
                End If

                If ErrProv IsNot Nothing Then
                    ErrProv.Dispose()
                    ErrProv = Nothing
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        Friend WithEvents ErrProv As System.Windows.Forms.ErrorProvider

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.ErrProv = New System.Windows.Forms.ErrorProvider()
            Me.ErrProv.DataMember = Nothing

        End Sub

    End Class

End Namespace
