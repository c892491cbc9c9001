' Stand-ins for the phone's contacts and messaging: Microsoft.WindowsMobile.Forms and
' Microsoft.WindowsMobile.PocketOutlook, parts of Windows Mobile that no package registry serves.
' The contacts come from contacts.txt beside this library, one "name;mobile number" a line.

Namespace Microsoft.WindowsMobile.PocketOutlook

    Public Class Contact
        Friend Property FileAs As String
        Public Property MobileTelephoneNumber As String

        Public Overrides Function ToString() As String
            Return FileAs & " (" & MobileTelephoneNumber & ")"
        End Function
    End Class

    Public Class SmsMessage
        Friend ReadOnly Recipient As String
        Friend ReadOnly Body As String

        Public Sub New(ByVal [to] As String, ByVal body As String)
            Recipient = [to]
            Me.Body = body
        End Sub
    End Class

    Public NotInheritable Class MessagingApplication
        ''' <summary>
        ''' Opens a compose window holding the number and the text. The user sends or discards the
        ''' message there.
        ''' </summary>
        Public Shared Sub DisplayComposeForm(ByVal message As SmsMessage)
            Dim compose As New Form With {.Text = "New Text Message"}
            compose.Controls.Add(New TextBox With {.Name = "Body", .Multiline = True, .Dock = DockStyle.Fill, .Text = message.Body})
            compose.Controls.Add(New TextBox With {.Name = "Recipient", .Dock = DockStyle.Top, .Text = message.Recipient})
            compose.Show()
        End Sub
    End Class
End Namespace

Namespace Microsoft.WindowsMobile.Forms

    ''' <summary>
    ''' Lists the contacts and returns the chosen one as SelectedContact when OK is pressed.
    ''' </summary>
    Public Class ChooseContactDialog
        Inherits System.ComponentModel.Component
        Public Property SelectedContact As PocketOutlook.Contact

        Public Function ShowDialog() As DialogResult
            Dim contacts As New ListBox With {.Dock = DockStyle.Fill}
            Dim folder As String = Path.GetDirectoryName(GetType(ChooseContactDialog).Assembly.Location)
            For Each line As String In File.ReadAllLines(Path.Combine(folder, "contacts.txt"))
                Dim fields() As String = line.Split(";"c)
                contacts.Items.Add(New PocketOutlook.Contact With {.FileAs = fields(0), .MobileTelephoneNumber = fields(1)})
            Next
            If contacts.Items.Count > 0 Then contacts.SelectedIndex = 0
            Using picker As New Form With {.Text = "Choose Contact"},
                  ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom},
                  cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
                picker.Controls.AddRange(New Control() {contacts, ok, cancel})
                picker.AcceptButton = ok
                picker.CancelButton = cancel
                Dim result As DialogResult = picker.ShowDialog()
                SelectedContact = TryCast(contacts.SelectedItem, PocketOutlook.Contact)
                Return result
            End Using
        End Function
    End Class
End Namespace
