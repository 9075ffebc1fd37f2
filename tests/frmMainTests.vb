''' <summary>
''' Drives the main window through its controls as a user would, checking the default unit choice,
''' conversions to centimeters and furlongs, the joined full name and the handling of non-numeric
''' input. Helpers find controls by name, and each check opens a fresh window and disposes it
''' afterwards. A last check starts the built program under mono and expects it to keep running.
''' </summary>
Public Class frmMainTests

    Private Shared Function Box(form As Form, name As String) As Control
        ' Find with True also searches nested containers; taking the first match throws when no
        ' control has that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Shows the window as the program does, so that its Load handler runs.
    Private Shared Function Shown() As frmMain
        Dim form As New frmMain()
        form.Show()
        Return form
    End Function

    Private Shared Function Convert(inches As String, Optional furlongs As Boolean = False) As String
        ' Each call builds and disposes its own window, so a furlongs choice never carries over;
        ' the answer is read before disposal.
        Using form = Shown()
            If furlongs Then CType(Box(form, "rbtFurlongs"), RadioButton).Checked = True
            Box(form, "txtInches").Text = inches
            CType(Box(form, "btnConvert"), Button).PerformClick()
            Return Box(form, "txtAnswer").Text
        End Using
    End Function

    <Fact>
    Public Sub OpensWithCentimetersPicked()
        Using form = Shown()
            Assert.True(CType(Box(form, "rbtCentimeters"), RadioButton).Checked)
            Assert.False(CType(Box(form, "rbtFurlongs"), RadioButton).Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertsInchesToCentimeters()
        ' 10 inches times 2.54 gives 25.4, compared to nine decimal places.
        Assert.Equal(25.4, CDbl(Convert("10")), 9)
    End Sub

    <Fact>
    Public Sub ConvertsInchesToFurlongs()
        ' A furlong is 7920 inches, so the answer should be 1.
        Assert.Equal(1.0, CDbl(Convert("7920", furlongs:=True)), 6)
    End Sub

    <Fact>
    Public Sub ShowsFullName()
        Using form = Shown()
            Box(form, "txtFirstName").Text = "Ada"
            Box(form, "txtLastName").Text = "Lovelace"
            ' A numeric inches value keeps this click out of the non-numeric case checked below.
            Box(form, "txtInches").Text = "1"
            CType(Box(form, "btnConvert"), Button).PerformClick()
            Assert.Equal("Ada Lovelace", Box(form, "txtFullName").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NonNumericInchesShowsMessageAndNoAnswer()
        Dim message As Form = Nothing
        ' Polls every 200 ms for any open window other than frmMain and closes it, since a modal
        ' window left open would keep the click from returning.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        message = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(open) TypeOf open IsNot frmMain)
                                        If message IsNot Nothing Then message.Close() : closer.Stop()
                                    End Sub
            closer.Start()
            Assert.Equal("", Convert("ten"))
        End Using
        ' A non-null result shows a second window did appear.
        Assert.NotNull(message)
    End Sub

    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Project1ExampleExtra.exe")
        Using program = Diagnostics.Process.Start("mono", """" & exe & """")
            Try
                ' WaitForExit returns False while the program is still running after five seconds.
                Assert.False(program.WaitForExit(5000), "the program ended at start")
            Finally
                ' Kills the process so it does not outlive the test.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
