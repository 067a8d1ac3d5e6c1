''' <summary>
''' Switches the window between create, edit and delete modes, shows hint labels while the pointer
''' is over a mode button, and records new vendors. Each mode button disables and greys itself,
''' re-enables the other two, and shows its own panel while hiding the rest, so one mode is active
''' at a time. Creating a record checks that all nine text boxes are filled. It then reads the
''' vendor counter from settings.xml, adds one and saves it before telling the user. Finally it
''' clears the fields and returns to the default panel with all three buttons enabled.
''' </summary>
Public Class formMain
    Private Sub buttonCreate_MouseEnter(sender As Object, e As EventArgs) Handles buttonCreate.MouseEnter
        ' The hint stays visible only while the pointer is over the button; the matching
        ' MouseLeave handler hides it again.
        label_infoCreate.Visible = True
    End Sub
    Private Sub buttonCreate_MouseLeave(sender As Object, e As EventArgs) Handles buttonCreate.MouseLeave
        label_infoCreate.Visible = False
    End Sub
    Private Sub buttonEdit_MouseEnter(sender As Object, e As EventArgs) Handles buttonEdit.MouseEnter
        label_infoEdit.Visible = True
    End Sub
    Private Sub buttonEdit_MouseLeave(sender As Object, e As EventArgs) Handles buttonEdit.MouseLeave
        label_infoEdit.Visible = False
    End Sub
    Private Sub buttonDelete_MouseEnter(sender As Object, e As EventArgs) Handles buttonDelete.MouseEnter
        label_infoDelete.Visible = True
    End Sub
    Private Sub buttonDelete_MouseLeave(sender As Object, e As EventArgs) Handles buttonDelete.MouseLeave
        label_infoDelete.Visible = False
    End Sub
    Private Sub buttonCreate_Click(sender As Object, e As EventArgs) Handles buttonCreate.Click

        'Disable and enable
        buttonCreate.Enabled = False
        ' The ScrollBar colour marks the active mode, and the other two buttons get AppWorkspace,
        ' so the greyed, disabled button always matches the visible panel.
        buttonCreate.BackColor = SystemColors.ScrollBar
        buttonEdit.Enabled = True
        buttonEdit.BackColor = SystemColors.AppWorkspace
        buttonDelete.Enabled = True
        buttonDelete.BackColor = SystemColors.AppWorkspace

        'Showing panels
        panelCreate.Visible = True
        ' The panel is shown first and the other three are hidden. The Edit and Delete handlers
        ' follow the same pattern, so only one panel is visible after any mode click.
        panelDefault.Hide()
        panelEdit.Hide()
        panelDelete.Hide()

    End Sub
    Private Sub buttonEdit_Click(sender As Object, e As EventArgs) Handles buttonEdit.Click

        'Disable and enable
        buttonEdit.Enabled = False
        buttonEdit.BackColor = SystemColors.ScrollBar
        buttonCreate.Enabled = True
        buttonCreate.BackColor = SystemColors.AppWorkspace
        buttonDelete.Enabled = True
        buttonDelete.BackColor = SystemColors.AppWorkspace

        'Showing panels
        panelEdit.Visible = True
        panelDefault.Hide()
        panelCreate.Hide()
        panelDelete.Hide()

    End Sub
    Private Sub buttonDelete_Click(sender As Object, e As EventArgs) Handles buttonDelete.Click

        'Disable and enable
        buttonDelete.Enabled = False
        buttonDelete.BackColor = SystemColors.ScrollBar
        buttonCreate.Enabled = True
        buttonCreate.BackColor = SystemColors.AppWorkspace
        buttonEdit.Enabled = True
        buttonEdit.BackColor = SystemColors.AppWorkspace

        'Showing panels
        panelDelete.Visible = True
        panelDefault.Hide()
        panelCreate.Hide()
        panelEdit.Hide()

    End Sub
    Private Sub buttonCreateRecord_Click(sender As Object, e As EventArgs) Handles buttonCreateRecord.Click

        'Checking command line arguments
        Debug.Print("getting command line arguments...")
        ' This starts as False, and any "-a" argument turns it on, wherever it appears in the
        ' argument list.
        Dim isTest As Boolean
        Dim argument As String
        For Each argument In My.Application.CommandLineArgs
            If argument = "-a" Then
                isTest = True
            End If
        Next

        'Checking for completed forms
        If Len(textboxCompany.Text) = 0 Or _
        Len(textboxStreet.Text) = 0 Or _
        Len(textboxPostal.Text) = 0 Or _
        Len(textboxCity.Text) = 0 Or _
        Len(textboxCountry.Text) = 0 Or _
        Len(textboxVATNumber.Text) = 0 Or _
        Len(textboxApproval_lvl1.Text) = 0 Or _
        Len(textboxApproval_lvl2.Text) = 0 Or _
        Len(textboxApproval_lvl3.Text) = 0 Then
            ' Nothing is saved or cleared here. Because Len counts spaces, a field holding only
            ' whitespace passes this check.
            MsgBox("Please fill all the data in",, "Transaction failed")
        Else

            'Checking for test user
            If isTest = True And textboxVATNumber.Text.Last = "5" Then
                MsgBox("Vendor with registration number " & textboxVATNumber.Text & " already exists.")
                textboxCompany.Text = ""
                textboxStreet.Text = ""
                textboxPostal.Text = ""
                textboxCity.Text = ""
                textboxCountry.Text = ""
                textboxVATNumber.Text = ""
                textboxApproval_lvl1.Text = ""
                textboxApproval_lvl2.Text = ""
                textboxApproval_lvl3.Text = ""
            Else

                'Getting vendor id from settings file
                Debug.Print("getting vendor id from settings file...")
                Dim settingsFile As New Xml.XmlDocument
                ' The file must exist in a data folder beside the executable, or Load throws
                ' before any counter change.
                settingsFile.Load(My.Application.Info.DirectoryPath & "\data\settings.xml")
                Dim vendorIndex As Xml.XmlNode
                ' If vendor_id is missing, this returns Nothing and the next line fails.
                vendorIndex = settingsFile.SelectSingleNode("//root/vendor_id")

                'Increment current vendor number in settings file
                Debug.Print("Current vendor id in settings file: " & vendorIndex.InnerText)
                ' The node must hold an integer for CInt to convert. For example, "41" becomes 42
                ' and is stored back as text.
                vendorIndex.InnerText = CInt(vendorIndex.InnerText) + 1
                ' The file is saved before the message, so the number shown is already stored, and
                ' each successful create uses up one id.
                settingsFile.Save(My.Application.Info.DirectoryPath & "\data\settings.xml")

                'Notice for user
                MsgBox("Vendor created succesfuly at number " & vendorIndex.InnerText,, "Transaction success")

                'Reset all form fields
                textboxCompany.Text = ""
                textboxStreet.Text = ""
                textboxPostal.Text = ""
                textboxCity.Text = ""
                textboxCountry.Text = ""
                textboxVATNumber.Text = ""
                textboxApproval_lvl1.Text = ""
                textboxApproval_lvl2.Text = ""
                textboxApproval_lvl3.Text = ""

                'Disable and enable
                buttonCreate.Enabled = True
                ' Unlike the mode handlers, this leaves all three mode buttons enabled because no
                ' mode is active on the default panel.
                buttonCreate.BackColor = SystemColors.AppWorkspace
                buttonEdit.Enabled = True
                buttonEdit.BackColor = SystemColors.AppWorkspace
                buttonDelete.Enabled = True
                buttonDelete.BackColor = SystemColors.AppWorkspace

                'Showing panels
                panelDefault.Visible = True
                panelCreate.Hide()
                panelEdit.Hide()
                panelDelete.Hide()

            End If
        End If
    End Sub
    ''' <summary>
    ''' These handlers are wired but empty, so loading the form, clicking the label or clicking the
    ''' warning picture runs no code.
    ''' </summary>
    Private Sub formMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub label_infoEdit_Click(sender As Object, e As EventArgs) Handles label_infoEdit.Click

    End Sub

    Private Sub pictureboxWarning_Click(sender As Object, e As EventArgs) Handles pictureboxWarning.Click

    End Sub
End Class
