' Decides whether a type gets a license by comparing the type's GUID with the Installed value
' under a LocalMachine registry key. Only runtime use can yield a license. Design time, other
' modes, a missing key or value, and a mismatch all return Nothing. The outer Catch turns every
' thrown exception into Nothing as well.
Imports Microsoft.Win32
Imports System.ComponentModel

Public Class CustomLicenseProvider

    Inherits LicenseProvider

    Private Const ApplicationKey As String = "Software\\ZALRINEX"
    Private Const InstalledPrompt As String = "Installed"

    Public Overrides Function GetLicense(CurrentContext As System.ComponentModel.LicenseContext, CurrentType As System.Type, LicenseInstance As Object, AllowExceptions As Boolean) As System.ComponentModel.License
        Dim rklm As Microsoft.Win32.RegistryKey
        Dim MyValue As String = String.Empty
        Dim AppGUID As String = String.Empty
        Try
            ' Any missing argument, or AllowExceptions being False, throws here and lands in the
            ' Catch, returning Nothing.
            If CurrentContext Is Nothing Or CurrentType Is Nothing Or LicenseInstance Is Nothing Or Not AllowExceptions Then
                Throw New ArgumentNullException
            End If
            rklm = Registry.LocalMachine.OpenSubKey(ApplicationKey)
            Select Case CurrentContext.UsageMode
                Case LicenseUsageMode.Designtime
                    Return Nothing
                Case LicenseUsageMode.Runtime
                    If rklm IsNot Nothing Then
                        MyValue = CType((rklm.GetValue(InstalledPrompt)), String)
                        AppGUID = CurrentType.GUID.ToString
                        If MyValue IsNot Nothing Then
                            ' The comparison is case-sensitive, so the stored value must match the
                            ' GUID's default ToString form exactly, which is lowercase hex with
                            ' hyphens.
                            If String.Compare(AppGUID, MyValue, False) = 0 Then
                                Return New RuntimeLicense(CurrentType)
                            Else
                                GetLicense = Nothing
                            End If
                        Else
                            GetLicense = Nothing
                        End If
                        ' Reached only when the value is missing or does not match.
                        ' AllowExceptions is always True at this point, so this throws, and the
                        ' Catch turns the exception into Nothing.
                        If AllowExceptions Then Throw New LicenseException(CurrentType, LicenseInstance, CommonFunctions.GetAPrompt("LicenseInvalid"))
                    Else
                        Return Nothing
                    End If
                Case Else
                    Return Nothing
            End Select
        Catch Ex As Exception
            Return Nothing
        End Try
    End Function


End Class
