''' <summary>
''' The class Outlook's add-in loader creates: on start-up it reads the registry data, checks the
''' trial, loads the profiles and shows the splash screen unless the copy is registered.
''' </summary>
Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub AddinModule_AddinStartupComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.AddinStartupComplete
        Try
            gOutlook = Me.HostApplication
            GetRegData()
            CheckInGracePeriod()
            LoadVars()
            If Not SWRegistered Then
                Dim frm As New SplashScreen1
                frm.Show()
            End If
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Sub

    Private Sub AdxCommandBarButton1_Click(ByVal sender As System.Object) Handles AdxCommandBarButton1.Click
        Dim frm As New WebMail2Contact.fmConfig
        frm.Show()
    End Sub
End Class
