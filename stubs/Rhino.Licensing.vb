' Stand-in for the Rhino.Licensing library, which no package registry here serves. It has only the
' members licens.vb calls, and no licence ever validates: AssertValidLicense always throws, so the
' licence check stays in force.
Namespace Global.Rhino.Licensing

    Public Enum LicenseType
        None
        Trial
        Standard
        Personal
        Floating
        Subscription
    End Enum

    Public Class LicenseExpiredException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class LicenseValidator
        Private ReadOnly licensePath As String

        Public Sub New(ByVal publicKey As String, ByVal licensePath As String)
            Me.licensePath = licensePath
        End Sub

        Public ReadOnly Property LicenseType As LicenseType = LicenseType.None
        Public ReadOnly Property ExpirationDate As Date = Date.MinValue
        Public ReadOnly Property Name As String = ""
        Public ReadOnly Property LicenseAttributes As New Dictionary(Of String, String)

        Public Sub AssertValidLicense()
            Throw New InvalidOperationException("The licence in " & licensePath & " cannot be verified.")
        End Sub
    End Class
End Namespace
