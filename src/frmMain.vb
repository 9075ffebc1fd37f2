Public Class frmMain

    ''' <summary>
    ''' Empty or non-numeric inches text shows a message and converts nothing.
    ''' </summary>
    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click
        'steps: get data, validate data, calculate, display, notify

        'Declare variables
        Dim dblIn As Double
        Dim strFN As String
        Dim strLN As String
        Dim dblConv As Double

        'Validate data
        If Not IsNumeric(txtInches.Text) Then
            MsgBox("Please enter a number of inches.")
            Exit Sub
        End If

        'Retrieve data from controls
        dblIn = txtInches.Text
        strFN = txtFirstName.Text
        strLN = txtLastName.Text


        'Determine what conversion to use, dblConv can be centimeters or furlongs
        If rbtFurlongs.Checked = True Then
            ' One furlong is 7920 inches, so this is 1/7920; entering 7920 gives about 1.
            dblConv = 0.000126262626
        Else
            dblConv = 2.54
        End If
        'Displaying converted answer
        txtAnswer.Text = dblIn * dblConv

        'Displaying the full name
        txtFullName.Text = strFN & " " & strLN

    End Sub
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start with centimeters picked, matching the Else branch default.
        rbtCentimeters.Checked = True

    End Sub
End Class
