Imports JalmeTia_dev_training_app_02.RunningApp

Public Class MainTests
    ''' <summary>
    ''' These are the nine text boxes of the create panel; FillAll fills them and the create tests
    ''' check them in this order.
    ''' </summary>
    Private ReadOnly Fields As String() = {"textboxCompany", "textboxStreet", "textboxPostal", "textboxCity", "textboxCountry", "textboxVATNumber", "textboxApproval_lvl1", "textboxApproval_lvl2", "textboxApproval_lvl3"}
    ''' <summary>
    ''' This is the main form's designer size; StartedProgram.Click scales points by the real window
    ''' size, e.g. x 813 on a window drawn 1629 wide becomes 813*1629\1086 = 1219.
    ''' </summary>
    Private ReadOnly MainSize As New Drawing.Size(1086, 755)
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this is the settings file as it stood before
    ''' that test; Restore writes it back and the byte comparison checks it against this copy.
    ''' </summary>
    Private ReadOnly Saved As Byte() = File.ReadAllBytes(StartedProgram.Settings)

    Private Sub Restore()
        File.WriteAllBytes(StartedProgram.Settings, Saved)
    End Sub

    Private Sub FillAll(main As Form, vat As String)
        For Each name In Fields
            Dim value = If(name = "textboxVATNumber", vat, "x")
            ' Each field is set in its own round trip to the program's thread; value is declared
            ' inside the loop, so each lambda sees its own text.
            Ui(main, Sub(f) f.Controls.Find(name, True)(0).Text = value)
        Next
    End Sub

    <Theory>
    <InlineData("buttonCreate", "label_infoCreate", "Create new VMD record")>
    <InlineData("buttonEdit", "label_infoEdit", "Edit existing VMD record")>
    <InlineData("buttonDelete", "label_infoDelete", "Remove existing VMD record")>
    Public Sub Hover_ShowsTheHelpLabelUntilTheMouseLeaves(button As String, label As String, help As String)
        Using app As New RunningApp()
            Dim main = LogIn()
            Dim info = Find(main, label)
            Raise(Find(main, button), "OnMouseEnter", EventArgs.Empty)
            ' The label changes on the program's thread, so its visibility is polled through Ui
            ' until the handler has run.
            WaitUntil(Function() Ui(main, Function(f) info.Visible))
            Assert.Equal(help, info.Text)
            Raise(Find(main, button), "OnMouseLeave", EventArgs.Empty)
            WaitUntil(Function() Not Ui(main, Function(f) info.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub Switch_ShowsThePanelAndDisablesThatButtonAlone()
        ' Each row holds a button, the panel it shows and a picture to check; the empty picture
        ' name skips the authorization checks for Create.
        Dim transactions = {({"buttonCreate", "panelCreate", ""}), ({"buttonEdit", "panelEdit", "pictureboxWarning"}), ({"buttonDelete", "panelDelete", "PictureBox2"})}
        Using app As New RunningApp()
            Dim main = LogIn()
            For Each chosen In transactions
                Click(main, chosen(0))
                ' Click does not wait, so this waits for the chosen button to become disabled
                ' before anything else is checked.
                WaitUntil(Function() Not Find(main, chosen(0)).Enabled)
                For Each other In transactions
                    ' Rows are compared by reference, so exactly the chosen row counts as chosen.
                    Dim isChosen = other Is chosen
                    Assert.Equal(Not isChosen, Find(main, other(0)).Enabled)
                    Assert.Equal(isChosen, Find(main, other(1)).Visible)
                Next
                Assert.False(Find(main, "panelDefault").Visible)
                If chosen(2) <> "" Then
                    ' The edit and delete panels must each hold exactly one label, and it must
                    ' carry the no-authorization text.
                    Assert.Equal("You have no authorization to start this transaction.", Find(main, chosen(1)).Controls.OfType(Of Label).Single().Text)
                    Assert.NotNull(CType(Find(main, chosen(2)), PictureBox).Image)
                End If
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Create_RaisesTheCounterAndGoesBackToTheWelcomePanel()
        ' Creating writes the counter to settings.xml, so the file is restored in Finally even
        ' when an assertion fails.
        Dim start = StartedProgram.Counter()
        Try
            Using app As New RunningApp()
                Dim main = LogIn()
                ' Two creates in a row must each raise the counter by one, e.g. from 7 the
                ' messages name 8 and then 9.
                For number = start + 1 To start + 2
                    Click(main, "buttonCreate")
                    FillAll(main, "DE5")
                    Dim create = Click(main, "buttonCreateRecord")
                    Assert.Equal("Vendor created succesfuly at number " & number, Answer(create, "Transaction success"))
                    Assert.Equal(number, StartedProgram.Counter())
                    ' After a success every field is empty, the welcome panel shows again and
                    ' Create can be clicked again.
                    Assert.All(Fields, Sub(name) Assert.Equal("", Find(main, name).Text))
                    Assert.True(Find(main, "panelDefault").Visible)
                    Assert.False(Find(main, "panelCreate").Visible)
                    Assert.True(Find(main, "buttonCreate").Enabled)
                Next
            End Using
        Finally
            Restore()
        End Try
    End Sub

    <Fact>
    Public Sub Create_WithAnEmptyFieldFailsAndChangesNothing()
        Using app As New RunningApp()
            Dim main = LogIn()
            Click(main, "buttonCreate")
            ' Each pass refills every field and then empties one of them, so each of the nine
            ' fields is the lone empty one once; the settings file must stay byte-identical and
            ' the panel must stay open.
            For Each empty In Fields
                FillAll(main, "DE1")
                Ui(main, Sub(f) f.Controls.Find(empty, True)(0).Text = "")
                Dim create = Click(main, "buttonCreateRecord")
                Assert.Equal("Please fill all the data in", Answer(create, "Transaction failed"))
                Assert.Equal(Saved, File.ReadAllBytes(StartedProgram.Settings))
                Assert.True(Find(main, "panelCreate").Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TestSwitch_VatEndingIn5IsADuplicate()
        Dim start = StartedProgram.Counter()
        Try
            Using program As New StartedProgram("-a")
                StartedProgram.LogIn()
                Dim main = StartedProgram.Window("JalmeTia ERP")
                ' The lambda clicks into the company box, types the nine values with Tab after
                ' each, then clicks the create button by its designer coordinates.
                Dim create = Sub(vat As String)
                                 StartedProgram.Click(main, MainSize, 813, 350) ' Company name
                                 StartedProgram.Fill("ACME", "Street", "12345", "Town", "Land", vat, "1", "2", "3")
                                 StartedProgram.Click(main, MainSize, 538, 686) ' Create VMD record
                             End Sub
                StartedProgram.Click(main, MainSize, 183, 281) ' VMD create
                create("DE12345")
                ' With this switch a VAT number ending in 5 is expected to be refused with a box
                ' titled with the assembly name, and the counter must not move.
                StartedProgram.Window(GetType(formLogin).Assembly.GetName().Name)
                StartedProgram.Xdotool("key Return")
                Assert.Equal(start, StartedProgram.Counter())
                ' The form was cleared and the create panel stays, so a second try finds it empty.
                StartedProgram.Click(main, MainSize, 538, 686)
                StartedProgram.Window("Transaction failed")
                StartedProgram.Xdotool("key Return")
                ' A VAT number ending in 6 is expected to pass and raise the counter by exactly
                ' one.
                create("DE12346")
                StartedProgram.Window("Transaction success")
                Assert.Equal(start + 1, StartedProgram.Counter())
            End Using
        Finally
            Restore()
        End Try
    End Sub
End Class
