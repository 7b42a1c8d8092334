' On the first launch only, shows the JWord dialog when neither of two COM class registrations
' exists, then clears the first-run setting so later launches skip all of this. The
' operating-system check runs before the registry lookup. Every path past the flag test saves the
' setting as False.
Imports Microsoft.Win32.Registry
Imports System.Xml.XPath

Namespace My
    Partial Class MyApplication
        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            If My.Settings.初回起動 = False Then Return

            ' Non-NT platforms and NT versions below 6.1 mark first run done and stop; 6.1 and
            ' later, e.g. 10.0, fall through to the registry check.
            Select Case Environment.OSVersion.Platform
                Case PlatformID.Win32NT
                    With Environment.OSVersion.Version
                        If .Major >= 6 Then
                            If .Major = 6 And .Minor >= 1 Then

                            ElseIf .Major = 6 And .Minor = 0 Then
                                My.Settings.初回起動 = False
                                My.Settings.Save()
                                Return
                            ElseIf .Major = 10 Then

                            End If
                        Else
                            My.Settings.初回起動 = False
                            My.Settings.Save()
                            Return
                        End If
                    End With
                Case Else
                    My.Settings.初回起動 = False
                    My.Settings.Save()
                    Return
            End Select

            ' Both keys open read-only; Nothing means that class is not registered.
            Dim regkey1 As Microsoft.Win32.RegistryKey = ClassesRoot.OpenSubKey("clsid\{B83FC273-3522-4CC6-92EC-75CC86678DA4}", False)
            Dim regkey2 As Microsoft.Win32.RegistryKey = ClassesRoot.OpenSubKey("clsid\{2ACECADE-0BC7-4c6f-95CF-A221CC161B52}", False)
            If regkey1 Is Nothing And regkey2 Is Nothing Then
                If My.Settings.初回起動 Then
                    Dim JWDLG As New JWord
                    JWDLG.ShowDialog()
                    JWDLG.Dispose()
                End If
            End If
            ' Either key may be Nothing, hence the null-conditional close.
            regkey1?.Close()
            regkey2?.Close()

            My.Settings.初回起動 = False
            My.Settings.Save()

        End Sub

    End Class


End Namespace
