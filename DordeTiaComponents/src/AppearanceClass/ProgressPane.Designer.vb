Namespace AppearanceClass

    Partial Class ProgressPane

        'ProgressPane overrides dispose to clean up the component list.
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not licenseCheck Is Nothing Then
                    licenseCheck.Dispose()
                    licenseCheck = Nothing
                End If
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.Name = "ProgressPane"
            Me.Size = New System.Drawing.Size(150, 24)
        End Sub

    End Class

End Namespace
