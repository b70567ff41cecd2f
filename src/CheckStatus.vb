''' <summary>
''' Loads a status page in a hidden browser and looks for "Allow" or "Disallow" in its text. Timer1
''' starts enabled with a 25 second interval.
''' </summary>
Public Class CheckStatus

    'Check Status Form from Panels

    'Check status from outer code
    Friend AllowOuter As Boolean = False

    'SendQuickReport is set to True when the user wants to send
    'his report quickly. If it is set to True, the report is sent
    'instead of showing the suggestions form normally.
    'QuickReportBody holds the current error text, which is
    'passed to the SendErrorReport method.
    Friend SendQuickReport As Boolean = False
    Friend QuickReportBody As String = ""

    Private Sub CheckStatus_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The answer is handled in DocumentCompleted once the page has loaded.
        WebBrowser1.Navigate("http://www.status-site.example/DWBugAllowance.html")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Dim bugsstatus As Boolean = False
        Dim RetReadTextFind As String
        Dim StatusWatcher As String = "Allow"
        ' InStr returns 0 when the word is missing. "Disallow" only holds "allow" in lower case,
        ' so this test relies on a case-sensitive comparison.
        RetReadTextFind = WebBrowser1.Document.Body.InnerText
        Dim SearchMatch As Integer = InStr(RetReadTextFind, StatusWatcher)
        If SearchMatch > 0 Then
            bugsstatus = True

            'Stop the timer
            Timer1.Enabled = False

            'Show the suggestion page.
            If SendQuickReport = False Then
                Suggestions.Show()
            Else
                'Send the current report automatically.
                Form1.SendErrorReport(QuickReportBody)
            End If

            ' bugsstatus is True here, so the Disallow check below is skipped.
            Me.Close()
        Else
            bugsstatus = False
        End If

        ' If neither word is found, the form stays open and the timer keeps running.
        If bugsstatus = False Then
            StatusWatcher = "Disallow"
            RetReadTextFind = WebBrowser1.Document.Body.InnerText
            Dim SearchMatch2 As Integer = InStr(RetReadTextFind, StatusWatcher)
            If SearchMatch2 > 0 Then

                'Stop the timer
                Timer1.Enabled = False

                bugsstatus = False
                MessageBox.Show("We're sorry... But the bugs and suggestions service has been disabled." + Environment.NewLine + _
                                "Contact us on our website for further help.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the page already loaded in WebBrowser1, so the document must have finished loading
    ''' before this is called.
    ''' </summary>
    Public Sub CheckStatusFromOther()
        Dim RetReadTextFind As String
        'Checks what the legend at the page says,
        'only the available word will be the same
        'as the website one.
        Dim StatusWatcher As String = "Allow"
        RetReadTextFind = WebBrowser1.Document.Body.InnerText
        'All pages are the same, so the only thing
        'we need is to check is if we can find the word
        '"Allow" or the Word Disallow
        Dim SearchMatch As Integer = InStr(RetReadTextFind, StatusWatcher)
        'If we found the word "Allow" then "SearchMatch" will be
        'higher than 0, so that's why we want any result
        'higher than that number with InStr().
        If SearchMatch > 0 Then
            'Set the allow outer variable to true.
            AllowOuter = True 'So that the suggestions form will be allowed to be shown
            Me.Close()
        Else
            AllowOuter = False
        End If

        If AllowOuter = False Then
            'Set the status watcher to
            'search for the word "Disallow"
            StatusWatcher = "Disallow"
            RetReadTextFind = WebBrowser1.Document.Body.InnerText
            'Add the searching object to another integer variable
            Dim SearchMatch2 As Integer = InStr(RetReadTextFind, StatusWatcher)
            If SearchMatch2 > 0 Then
                'Oh noes!
                AllowOuter = False
                MessageBox.Show("We're sorry... But the bugs and suggestions service has been disabled." + Environment.NewLine + _
                                "Contact us on our web page for further help.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
                ' The flag is set before Close so it is already in place while Suggestions closes.
                Suggestions.ForceClose = True
                Suggestions.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the timeout once, then ends the check by closing the form.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        'Stop the timer
        Timer1.Enabled = False
        MessageBox.Show("Connection timeout", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.Close()
    End Sub
End Class
