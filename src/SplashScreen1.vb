''' <summary>
''' Shows a splash form whose message label is chosen at load from the trial state: expired, options
''' not yet set, or a standard purchase message. That label's text then acts as the form's state.
''' The Shown handler reads it to decide whether the timer closes the form automatically and after
''' how long. The click handler reads it to decide whether to open the configuration form. The
''' timer, the message label, Panel2 and Label1 all close the form through CloseMe, which works from
''' any thread.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Const ExpiredText = "Your trial is expired, please use the link below to purchase a copy.  Click here to close this window."
    Private Const DefaultsMsg = "WebMail2Contact options have not been set, click here to set options."
    Private Const StandardMsg = "To purcahse WebMail2Contact click on the link below."

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Set up the dialog text at runtime according to the application's assembly information.  

        'Application title
        If My.Application.Info.Title <> "WebMail2Contact" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)

        End If

        'Format the version information using the text set into the Version control at design time as the
        '  formatting string.  This allows for effective localization if desired.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        'Copyright info
        Copyright.Text = My.Application.Info.Copyright
        ' Checking expiry first means the expired case never fills lblNumDaysLeft and, in Shown,
        ' never starts the timer, so that message stays up until clicked.
        If SWExpired Then
            lblDaysLeft.Text = ExpiredText
        ElseIf Not (DefaultsSet) Then
            ' The plural suffix depends on the count, so 1 gives "1 Day left in the trial." and 3
            ' gives "3 Days left in the trial."
            lblNumDaysLeft.Text = TrialDaysLeft & " Day" & IIf(TrialDaysLeft = 1, "", "s") & " left in the trial."
            lblDaysLeft.Text = DefaultsMsg
        Else
            lblNumDaysLeft.Text = TrialDaysLeft & " Day" & IIf(TrialDaysLeft = 1, "", "s") & " left in the trial."
            lblDaysLeft.Text = StandardMsg
        End If
    End Sub
    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        ' Disabling the timer first makes the close happen on a single Elapsed event only.
        Timer1.Enabled = False
        CloseMe()
    End Sub

    Private Sub SplashScreen1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Standard text closes after 5000 ms and options text after 15000 ms; any other text
        ' starts no timer.
        If lblDaysLeft.Text = StandardMsg Then
            Timer1.Enabled = True
            Timer1.Interval = 5000

        ElseIf lblDaysLeft.Text = DefaultsMsg Then
            Timer1.Enabled = True
            Timer1.Interval = 15000
        End If
    End Sub

    Public Delegate Sub FormCloseEventHandler()

    Public Sub CloseMe()
        ' A System.Timers.Timer can raise Elapsed on a worker thread, so CloseMe re-invokes itself
        ' on the form's thread before calling Close.
        If Me.InvokeRequired Then
            Dim d As New FormCloseEventHandler(AddressOf CloseMe)
            Me.Invoke(d, New Object() {})
        Else
            Me.Close()
        End If
    End Sub

    Private Sub lblDaysLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDaysLeft.Click
        lblDaysLeft.ForeColor = Color.Blue
        ' Only the options message opens the configuration form; every click still closes the
        ' splash.
        If lblDaysLeft.Text = DefaultsMsg Then
            Dim frm As New WebMail2Contact.fmConfig
            frm.Show()
        End If
        CloseMe()
    End Sub

    Sub VisitLink()
        Me.LinkLabel1.LinkVisited = True
        'Call the Process.Start method to open the default browser
        'with a URL:
        System.Diagnostics.Process.Start("http://www.contactvendor.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Any failure to start the browser is reported in a message box instead of being
            ' thrown.
            VisitLink()
        Catch ex As Exception
            MsgBox("Unable to open the Contact Vendor website.")
        End Try
    End Sub

    Private Sub Panel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.Click
        CloseMe()

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        CloseMe()
    End Sub
End Class
