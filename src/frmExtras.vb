''' <summary>
''' Acts as a menu form of secondary actions, where each button handler runs on its own: closing the
''' form, opening the about and help forms, handing web addresses to the device browser, starting
''' mail through mailto links, composing a text message to a picked contact, and asking a web
''' service whether a newer build exists. Every launching handler wraps its work in Try, raising the
''' wait cursor before and restoring the default on both success and failure, so an error never
''' leaves the cursor stuck. The only shared state is the Contact field, which the share handler
''' fills from the contact picker and then reads when building the message.
''' </summary>
Public Class frmExtras
    Private Sub back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back.Click
        Me.Close()
    End Sub

    Private Sub about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles about.Click
        ' Show rather than ShowDialog, so a new about form opens on every click and this handler
        ' returns at once.
        Dim frm As New Global._landeFen.about
        frm.Show()
    End Sub

    Private Sub help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help.Click
        Dim frm As New frmHelp
        frm.Show()
    End Sub

    Private Sub NSSSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NSSSite.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Starts the browser process with the address as its argument; any failure to start it
            ' lands in the catch, which shows a fixed message instead of the exception text.
            System.Diagnostics.Process.Start("iexplore.exe", "http://www.landefen.com")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show("Failed to launch Internet Explorer.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub developer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles developer.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim Email As String = "mailto:me@dorvotec.com?Subject=Message from landeFen Mobile"
            ' Passing the mailto link as the file name lets the shell hand it to whatever program
            ' is registered for that scheme; the empty argument string adds nothing.
            System.Diagnostics.Process.Start(Email, "")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Unlike the browser handlers, this shows the exception's own message.
            MessageBox.Show(ex.Message, "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub share_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles share.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Using dlg As New Microsoft.WindowsMobile.Forms.ChooseContactDialog()
                ' ShowDialog blocks until the user picks a contact or backs out; only OK goes on
                ' to read the selection.
                Dim result As DialogResult = dlg.ShowDialog()
                If result = DialogResult.OK Then
                    Cursor.Current = Cursors.Default
                    Dim SelectedContact As Microsoft.WindowsMobile.PocketOutlook.Contact = dlg.SelectedContact
                    ' Stored in the form field so the number outlives this Using block and can be
                    ' read by the second Try.
                    Contact = SelectedContact.MobileTelephoneNumber
                Else
                    Cursor.Current = Cursors.Default
                    MessageBox.Show("Action cancelled by user.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                    ' Cancel leaves the whole handler here, so no message form is shown.
                    Exit Sub
                End If
            End Using
        Catch ex As Exception
            ' Only the cursor is reset; execution falls through to the second Try, which then
            ' builds the message with whatever Contact already held, possibly a number from an
            ' earlier share.
            Cursor.Current = Cursors.Default

        End Try

        Try
            Cursor.Current = Cursors.WaitCursor
            Dim ShareMsg As New Microsoft.WindowsMobile.PocketOutlook.SmsMessage(Contact, "I found this cool mobile app called landeFen Mobile. Get your own at http://www.dorvotec.com or http://www.landefen.com.")
            ' Opens the compose screen prefilled with recipient and text rather than sending
            ' directly, so the user still confirms; errors are swallowed after the cursor is
            ' reset.
            Microsoft.WindowsMobile.PocketOutlook.MessagingApplication.DisplayComposeForm(ShareMsg)
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Recipient number passed between the two steps of share_Click; it keeps its value between
    ''' clicks for the life of the form.
    ''' </summary>
    Dim Contact As String

    Private Sub request_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles request.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim Email As String = "mailto:inbox@landefen.com?Subject=Song Request from landeFen Windows Mobile User"
            ' Same mailto launch as developer_Click, with a different recipient and subject; the
            ' subject, spaces included, is passed as is to the mail handler.
            System.Diagnostics.Process.Start(Email, "")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message, "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub donate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles donate.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Opens a hosted payment page using the same launch-and-fallback pattern as the other
            ' browser buttons.
            System.Diagnostics.Process.Start("iexplore.exe", "https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show("Failed to launch Internet Explorer.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles update.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim checker As New CheckVersion.Service1
            Dim Result As String = checker.CheckVersion(System.Reflection.Assembly.GetExecutingAssembly().GetName.Version.ToString)
            If Result = "1" Then
                Cursor.Current = Cursors.WaitCursor
                Dim answer As DialogResult = MessageBox.Show("New update available, would you like to download it now?", "landeFen Mobile", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Cursor.Current = Cursors.Default
                Select Case answer
                    Case Windows.Forms.DialogResult.Yes
                        Cursor.Current = Cursors.WaitCursor
                        ' The download goes through the browser, and the application exits right
                        ' after the browser starts, without waiting for the download.
                        System.Diagnostics.Process.Start("iexplore.exe", "http://www.dorvotec.com/windowsmobile/updates/landeFenMobile.cab")
                        Cursor.Current = Cursors.Default
                        Application.Exit()
                    Case Windows.Forms.DialogResult.No
                        Cursor.Current = Cursors.WaitCursor
                        MessageBox.Show("You can download this update at anytime by clicking the update button again.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
                        Cursor.Current = Cursors.Default
                End Select
            Else
                MessageBox.Show("You have the latest version of landeFen Mobile!", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            ' Any exception, including a browser launch failure in the Yes branch, is reported as
            ' a connection error.
            Cursor.Current = Cursors.Default
            MessageBox.Show("Error connecting to server.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        Finally
            ' Finally restores the cursor on every path, including the branches that raise the
            ' wait cursor around message boxes.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Facebook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Facebook.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Same launch pattern as the other browser buttons; only the target address differs.
            System.Diagnostics.Process.Start("iexplore.exe", "http://www.facebook.com/pages/landefen/186732073502")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show("Failed to launch Internet Explorer.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub WhatsNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhatsNew.Click
        ' Static text only; the items are joined with vbCrLf so each shows on its own line.
        MessageBox.Show("What's New?" & vbCrLf & "Facebook Channel" & vbCrLf & "Blog Channel" & vbCrLf & "Framework Update", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub Blog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blog.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' On failure this shows the fixed browser message, not the exception text.
            System.Diagnostics.Process.Start("iexplore.exe", "http://landefen.com/index.php?p=sn_view_blogs")
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MessageBox.Show("Failed to launch Internet Explorer.", "landeFen Mobile", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
