Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Security.Cryptography

Namespace FunctionalityClass

    Class ManifestLicense
        Inherits License

        ''' <summary>
        ''' The owner type; its full name is returned as the license key.
        ''' </summary>
        Private owner As Type

        ' 1. Constructor.
        Public Sub New(ByVal owner As Type)
            Me.owner = owner
        End Sub

        ' 2. LicenseKey override.
        Public Overrides ReadOnly Property LicenseKey() As String
            Get
                ' Simply return a string with the root type name.
                Return owner.FullName
            End Get
        End Property

        ' 3. Dispose method.
        Public Overrides Sub Dispose()
            ' Nothing to dispose; this method must be present, however.
        End Sub
    End Class

    Class ManifestLicenseProvider
        Inherits LicenseProvider

        ' 4. GetLicense method.
        Public Overrides Function GetLicense(ByVal context As LicenseContext, _
                      ByVal type As Type, ByVal instance As Object, _
                      ByVal allowExceptions As Boolean) As License
            ' A license is returned for any type, whatever the context or allowExceptions, so
            ' LicenseManager.Validate on MaskEdit always gets a license back.
            Dim lic As License = New ManifestLicense(type)
            Return lic
        End Function
    End Class

End Namespace
