<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtAnswer = New System.Windows.Forms.TextBox()
        Me.gbxConversion = New System.Windows.Forms.GroupBox()
        Me.lblAnswer = New System.Windows.Forms.Label()
        Me.lblInches = New System.Windows.Forms.Label()
        Me.txtInches = New System.Windows.Forms.TextBox()
        Me.txtFullName = New System.Windows.Forms.TextBox()
        Me.gbxName = New System.Windows.Forms.GroupBox()
        Me.lblFullName = New System.Windows.Forms.Label()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.txtFirstName = New System.Windows.Forms.TextBox()
        Me.lblLastName = New System.Windows.Forms.Label()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.btnConvert = New System.Windows.Forms.Button()
        Me.rbtCentimeters = New System.Windows.Forms.RadioButton()
        Me.rbtFurlongs = New System.Windows.Forms.RadioButton()
        Me.gbxOptions = New System.Windows.Forms.GroupBox()
        Me.gbxConversion.SuspendLayout()
        Me.gbxName.SuspendLayout()
        Me.gbxOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtAnswer
        '
        Me.txtAnswer.Enabled = False
        Me.txtAnswer.Location = New System.Drawing.Point(64, 54)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.Size = New System.Drawing.Size(145, 20)
        Me.txtAnswer.TabIndex = 8
        '
        'gbxConversion
        '
        Me.gbxConversion.Controls.Add(Me.txtAnswer)
        Me.gbxConversion.Controls.Add(Me.lblAnswer)
        Me.gbxConversion.Controls.Add(Me.lblInches)
        Me.gbxConversion.Controls.Add(Me.txtInches)
        Me.gbxConversion.Location = New System.Drawing.Point(18, 252)
        Me.gbxConversion.Name = "gbxConversion"
        Me.gbxConversion.Size = New System.Drawing.Size(219, 89)
        Me.gbxConversion.TabIndex = 13
        Me.gbxConversion.TabStop = False
        Me.gbxConversion.Text = "Conversion Info"
        '
        'lblAnswer
        '
        Me.lblAnswer.AutoSize = True
        Me.lblAnswer.Location = New System.Drawing.Point(1, 57)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(42, 13)
        Me.lblAnswer.TabIndex = 7
        Me.lblAnswer.Text = "Answer"
        '
        'lblInches
        '
        Me.lblInches.AutoSize = True
        Me.lblInches.Location = New System.Drawing.Point(1, 20)
        Me.lblInches.Name = "lblInches"
        Me.lblInches.Size = New System.Drawing.Size(39, 13)
        Me.lblInches.TabIndex = 5
        Me.lblInches.Text = "Inches"
        '
        'txtInches
        '
        Me.txtInches.Location = New System.Drawing.Point(64, 17)
        Me.txtInches.Name = "txtInches"
        Me.txtInches.Size = New System.Drawing.Size(145, 20)
        Me.txtInches.TabIndex = 6
        '
        'txtFullName
        '
        Me.txtFullName.Enabled = False
        Me.txtFullName.Location = New System.Drawing.Point(70, 91)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.Size = New System.Drawing.Size(145, 20)
        Me.txtFullName.TabIndex = 8
        '
        'gbxName
        '
        Me.gbxName.Controls.Add(Me.txtFullName)
        Me.gbxName.Controls.Add(Me.lblFullName)
        Me.gbxName.Controls.Add(Me.txtLastName)
        Me.gbxName.Controls.Add(Me.txtFirstName)
        Me.gbxName.Controls.Add(Me.lblLastName)
        Me.gbxName.Controls.Add(Me.lblFirstName)
        Me.gbxName.Location = New System.Drawing.Point(18, 13)
        Me.gbxName.Name = "gbxName"
        Me.gbxName.Size = New System.Drawing.Size(221, 123)
        Me.gbxName.TabIndex = 12
        Me.gbxName.TabStop = False
        Me.gbxName.Text = "Name Info"
        '
        'lblFullName
        '
        Me.lblFullName.AutoSize = True
        Me.lblFullName.Location = New System.Drawing.Point(6, 94)
        Me.lblFullName.Name = "lblFullName"
        Me.lblFullName.Size = New System.Drawing.Size(54, 13)
        Me.lblFullName.TabIndex = 7
        Me.lblFullName.Text = "Full Name"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(70, 54)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(145, 20)
        Me.txtLastName.TabIndex = 4
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(70, 19)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(145, 20)
        Me.txtFirstName.TabIndex = 3
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.Location = New System.Drawing.Point(6, 57)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(58, 13)
        Me.lblLastName.TabIndex = 2
        Me.lblLastName.Text = "Last Name"
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Location = New System.Drawing.Point(7, 22)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(57, 13)
        Me.lblFirstName.TabIndex = 1
        Me.lblFirstName.Text = "First Name"
        '
        'btnConvert
        '
        Me.btnConvert.Location = New System.Drawing.Point(47, 361)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(157, 43)
        Me.btnConvert.TabIndex = 11
        Me.btnConvert.Text = "Convert"
        Me.btnConvert.UseVisualStyleBackColor = True
        '
        'rbtCentimeters
        '
        Me.rbtCentimeters.AutoSize = True
        Me.rbtCentimeters.Location = New System.Drawing.Point(6, 20)
        Me.rbtCentimeters.Name = "rbtCentimeters"
        Me.rbtCentimeters.Size = New System.Drawing.Size(80, 17)
        Me.rbtCentimeters.TabIndex = 14
        Me.rbtCentimeters.TabStop = True
        Me.rbtCentimeters.Text = "Centimeters"
        Me.rbtCentimeters.UseVisualStyleBackColor = True
        '
        'rbtFurlongs
        '
        Me.rbtFurlongs.AutoSize = True
        Me.rbtFurlongs.Location = New System.Drawing.Point(6, 43)
        Me.rbtFurlongs.Name = "rbtFurlongs"
        Me.rbtFurlongs.Size = New System.Drawing.Size(65, 17)
        Me.rbtFurlongs.TabIndex = 15
        Me.rbtFurlongs.TabStop = True
        Me.rbtFurlongs.Text = "Furlongs"
        Me.rbtFurlongs.UseVisualStyleBackColor = True
        '
        'gbxOptions
        '
        Me.gbxOptions.Controls.Add(Me.rbtFurlongs)
        Me.gbxOptions.Controls.Add(Me.rbtCentimeters)
        Me.gbxOptions.Location = New System.Drawing.Point(72, 158)
        Me.gbxOptions.Name = "gbxOptions"
        Me.gbxOptions.Size = New System.Drawing.Size(99, 69)
        Me.gbxOptions.TabIndex = 16
        Me.gbxOptions.TabStop = False
        Me.gbxOptions.Text = "Convert To"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(258, 425)
        Me.Controls.Add(Me.gbxOptions)
        Me.Controls.Add(Me.gbxConversion)
        Me.Controls.Add(Me.gbxName)
        Me.Controls.Add(Me.btnConvert)
        Me.Name = "frmMain"
        Me.Text = "Conversion Calculator"
        Me.gbxConversion.ResumeLayout(False)
        Me.gbxConversion.PerformLayout()
        Me.gbxName.ResumeLayout(False)
        Me.gbxName.PerformLayout()
        Me.gbxOptions.ResumeLayout(False)
        Me.gbxOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox
    Friend WithEvents gbxConversion As System.Windows.Forms.GroupBox
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
    Friend WithEvents lblInches As System.Windows.Forms.Label
    Friend WithEvents txtInches As System.Windows.Forms.TextBox
    Friend WithEvents txtFullName As System.Windows.Forms.TextBox
    Friend WithEvents gbxName As System.Windows.Forms.GroupBox
    Friend WithEvents lblFullName As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents btnConvert As System.Windows.Forms.Button
    Friend WithEvents rbtCentimeters As System.Windows.Forms.RadioButton
    Friend WithEvents rbtFurlongs As System.Windows.Forms.RadioButton
    Friend WithEvents gbxOptions As System.Windows.Forms.GroupBox

End Class
