' Stand-in for the update controller of the update service (not served by any registry, and no
' update service is reachable here). It holds the settings the form's designer gives it, and
' UpdateInteractive only tells the user the running version and that no update service answers
' at UpdateLocation.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms

Namespace Kjs.AppLife.Update.Controller

    Public Class UpdateController
        Inherits Component

        Public Property AllowElevatedPrivileges As Boolean
        Public Property ApplicationId As Guid
        Public Property BypassProxyOnLocal As Boolean
        Public Property CurrentUpdate As Object
        Public Property PublicKeyToken As String
        Public Property UpdateLocation As String
        Public Property UseHostAssemblyVersion As Boolean
        Public Property Version As Version

        Private ReadOnly Host As Assembly

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            Host = Assembly.GetCallingAssembly()
        End Sub

        Public Sub UpdateInteractive()
            Dim running As Version = Version
            If UseHostAssemblyVersion OrElse running Is Nothing Then
                running = Host.GetName().Version
            End If
            MessageBox.Show("You are running version " & running.ToString() & "." & vbCrLf & _
                            "No update service could be reached at " & UpdateLocation & ".", "Check for Updates")
        End Sub

    End Class

End Namespace
