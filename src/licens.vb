Imports Microsoft.Win32
Imports System.IO
Imports System.Xml
Imports System.Web
Imports Rhino.Licensing
''' <summary>
''' Holds the license state built from a signed license file in the user's application data folder.
''' The constructor only creates a validator when that file exists. checkit decides valid and
''' exitnow, and enterlicens fetches a new file from the license service before calling checkit.
''' </summary>
Public Class licens
    Public licenseValidator As LicenseValidator
    Public valid As Boolean
    Public exitnow As Boolean
    Public eval As Boolean = False
    ''' <summary>
    ''' Only populatedata's trial branch sets this, so it stays 0 for every other license.
    ''' </summary>
    Public daysleft As Integer = 0
    Public owner As String
    Public company As String
    Public isadmin As Boolean = False
    ''' <summary>
    ''' The constructor, enterlicens and deletelicense all use this one per-user path.
    ''' </summary>
    Private filePath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\B9WT77Z2SD.xml"
    Private secret As String = "<license-service-secret>"
    Public Sub New()
        processcommandline()


        ' This is checked once, here, and enterlicens reads it later to decide whether
        ' registration is allowed.
        If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
            isadmin = True
        End If
        If verboselicens Then
            If isadmin Then
                MsgBox("I have admin privileges")
            Else
                MsgBox("I do not have admin privileges")
            End If
        End If

        valid = False
        ' These are pessimistic defaults. Until checkit accepts a license, the caller sees valid
        ' False and exitnow True, so a missing file means exit.
        exitnow = True
        If File.Exists(filePath) Then
            ' The constructor only loads the file and never validates it, so callers must still
            ' run checkit. Without the file, licenseValidator stays Nothing and checkit changes
            ' nothing.
            licenseValidator = New LicenseValidator("<RSAKeyValue><Modulus>k1bvNLRl2JT7VW0FlqcvP2eXhDXLpJjlXKYKNQYMvD4EmUQ9zIajylFwzSs/A9kvAPXPbDGbHV/8Ukcvwp70sTpS6f8cXrBoFZfWafBWC9z6oF8KGVd+dbqWKW3gYNWVi9fyw0hJ2TsvS0bZMoZQ3rXeJ6E+TGu1uSm/2fNyfqaQzAsDqLu/fPRmjWTy0fRUqWU7xnUeTsrQhXbMuQr4G/uS+sF+U98J6G9YO+2UBys0Eb1BBzL2nKoxZuJNG+WG2TBRmDxv6+1UKPFqBQUTUYLXnbxS2l6RhjfVgS7AVdwSasHCW45StdFdKQ+ZnXKh7OjaG1FbEvNDY6HKISZv6C8jNc6JXQmls8vqEKTLkyrIFFWkkp72j8lHdso3gfWwlJlFAoo2Sn+ne7jZq6lu8fbm/m8Q1Fw29DchEJcXxoFOGQeAJ98UB91ZaC7YF2SyUaF8Gno5zWZ8vh9O2+3pAQLkW4QJGYMoh22Ss5sKr8dnoYCbgc+Htq/h2IdPX8KsFzQscI9o11va+83KYRoiGwKbk5FTuHwGstxWt3sDUCijOGJsy8VadL25IcL5ztcXSaao5OgbV6eroBkilfNrG2jz8bBgaS1Nc2Mi1MEXNLR/gZge5tKO4pHuIiKLQ6/j7QhRlxO8lN8e3TnDVwgvUehTPAeScO1kxRrevp5Zp/k=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>", filePath)
        End If
    End Sub
    Private Sub populatedata()
        If Not licenseValidator Is Nothing Then
            If licenseValidator.LicenseType = LicenseType.Trial Then
                owner = "***Utvärdering***"
                company = "***Utvärdering***"
                ' The expiry day still counts as usable. With expiry on the 10th and today the
                ' 10th, the result is (11th - 10th) = 1 day; on the 11th it is 0.
                daysleft = (licenseValidator.ExpirationDate.AddDays(1) - Date.Today).Days
                eval = True
            Else
                owner = licenseValidator.Name
                ' The company attribute is optional. When it is absent, company keeps its earlier
                ' value, which is Nothing on a first run.
                If licenseValidator.LicenseAttributes.ContainsKey("company") Then
                    company = licenseValidator.LicenseAttributes("company")
                End If
            End If
        End If
    End Sub
    Public Function checkit()
        If Not licenseValidator Is Nothing Then
            Try
                ' This throws when the signature is invalid or the license has expired. Expiry
                ' gets its own handler below.
                licenseValidator.AssertValidLicense()

                Dim lm As RENSALIXWeldLicenseServer.LicenseManagerSoapClient = New RENSALIXWeldLicenseServer.LicenseManagerSoapClient()
                Dim utcdate As DateTime
                Try
                    ' The server's UTC date stops a changed local clock from extending a license.
                    ' If the call fails, MinValue makes the next check skip the server comparison.
                    utcdate = lm.GetUtcDate()
                Catch
                    utcdate = Date.MinValue
                End Try

                If utcdate > DateTime.MinValue And utcdate > licenseValidator.ExpirationDate Then
                    exitnow = True
                    valid = False
                    MsgBox("Denna licens är bara giltig till " + licenseValidator.ExpirationDate.ToString("yyyy-MM-dd"))
                    Exit Function
                End If
                If licenseValidator.LicenseType = LicenseType.Floating Then
                    exitnow = False
                    valid = True
                    populatedata()
                    Exit Function
                End If

                ' Only Standard and Floating licenses get past this point, and any other type is
                ' rejected with a message.
                If licenseValidator.LicenseType <> LicenseType.Standard Then
                    exitnow = True
                    valid = False
                    MsgBox("Denna licens gäller inte för denna versionen av mjukvaran.")
                    Exit Function
                End If
                exitnow = False
                valid = True
                populatedata()
                Exit Function
            Catch ex As LicenseExpiredException
                MsgBox(ex.Message)
            Catch
                ' The original license signature check might very well fail if the license is corrupted 
                MsgBox("Licensfilen är korrupt. Var vänlig kontakta support@licensing.example.")
            End Try
        End If
    End Function
    Public Function enterlicens()
        Dim li As String
        Dim lok As Boolean = True
        Dim enterlicensok As Boolean = False
        Dim licensreply As String
        If systemlicense = True And isadmin = False Then
            MsgBox("Du måste vara administratör för att registrera licens i systemlicensläge." + vbCrLf + "Starta om programmet som administratör eller kör i användarlicensläge")
            exitnow = True
            Exit Function
        End If
enterlicens:
        Dim lm As RENSALIXWeldLicenseServer.LicenseManagerSoapClient = New RENSALIXWeldLicenseServer.LicenseManagerSoapClient()
        ' lok is True on the first pass, so the error only appears after a failed attempt.
        If lok = False Then MsgBox("Felaktigt serienummer, försök igen.")
        li = InputBox("Skriv in serienummer", "RENSALIX-Weld", "")
        ' InputBox returns an empty string on Cancel, so cancelling and empty input both abort
        ' with exitnow True.
        If li.Length = 0 Then exitnow = True : Exit Function
        lok = False
        licensreply = lm.GetLicense(secret, li).Trim
        ' After trimming, a reply of zero or one character counts as rejection and loops back to
        ' the prompt.
        If licensreply.Length > 1 Then
            ' The reply arrives HTML-encoded and overwrites any existing license file once it is
            ' decoded.
            File.WriteAllText(filePath, HttpUtility.HtmlDecode(licensreply))
            enterlicensok = True
        End If
        If enterlicensok = False Then GoTo enterlicens
        ' The validator is rebuilt so it reads the newly written file, and checkit then sets valid
        ' and exitnow.
        licenseValidator = New LicenseValidator("<RSAKeyValue><Modulus>k1bvNLRl2JT7VW0FlqcvP2eXhDXLpJjlXKYKNQYMvD4EmUQ9zIajylFwzSs/A9kvAPXPbDGbHV/8Ukcvwp70sTpS6f8cXrBoFZfWafBWC9z6oF8KGVd+dbqWKW3gYNWVi9fyw0hJ2TsvS0bZMoZQ3rXeJ6E+TGu1uSm/2fNyfqaQzAsDqLu/fPRmjWTy0fRUqWU7xnUeTsrQhXbMuQr4G/uS+sF+U98J6G9YO+2UBys0Eb1BBzL2nKoxZuJNG+WG2TBRmDxv6+1UKPFqBQUTUYLXnbxS2l6RhjfVgS7AVdwSasHCW45StdFdKQ+ZnXKh7OjaG1FbEvNDY6HKISZv6C8jNc6JXQmls8vqEKTLkyrIFFWkkp72j8lHdso3gfWwlJlFAoo2Sn+ne7jZq6lu8fbm/m8Q1Fw29DchEJcXxoFOGQeAJ98UB91ZaC7YF2SyUaF8Gno5zWZ8vh9O2+3pAQLkW4QJGYMoh22Ss5sKr8dnoYCbgc+Htq/h2IdPX8KsFzQscI9o11va+83KYRoiGwKbk5FTuHwGstxWt3sDUCijOGJsy8VadL25IcL5ztcXSaao5OgbV6eroBkilfNrG2jz8bBgaS1Nc2Mi1MEXNLR/gZge5tKO4pHuIiKLQ6/j7QhRlxO8lN8e3TnDVwgvUehTPAeScO1kxRrevp5Zp/k=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>", filePath)
        checkit()
    End Function
    Public Function deletelicense()
        ' Only the file is removed, and the in-memory validator and flags keep their current
        ' values.
        If File.Exists(filePath) Then
            File.Delete(filePath)
        End If
    End Function
End Class
