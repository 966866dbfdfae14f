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
        Me.btnConvert = New System.Windows.Forms.Button
        Me.lblInches = New System.Windows.Forms.Label
        Me.txtInches = New System.Windows.Forms.TextBox
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.lblLastName = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.lblFullName = New System.Windows.Forms.Label
        Me.txtFullName = New System.Windows.Forms.TextBox
        Me.gbxName = New System.Windows.Forms.GroupBox
        Me.gbxConversion = New System.Windows.Forms.GroupBox
        Me.txtCentimeters = New System.Windows.Forms.TextBox
        Me.lblCentimeters = New System.Windows.Forms.Label
        Me.gbxName.SuspendLayout()
        Me.gbxConversion.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnConvert
        '
        Me.btnConvert.Location = New System.Drawing.Point(42, 260)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(157, 43)
        Me.btnConvert.TabIndex = 0
        Me.btnConvert.Text = "Convert"
        Me.btnConvert.UseVisualStyleBackColor = True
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
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.Location = New System.Drawing.Point(2, 22)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(57, 13)
        Me.lblFirstName.TabIndex = 1
        Me.lblFirstName.Text = "First Name"
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.Location = New System.Drawing.Point(1, 57)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(58, 13)
        Me.lblLastName.TabIndex = 2
        Me.lblLastName.Text = "Last Name"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(65, 19)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(145, 20)
        Me.txtFirstName.TabIndex = 3
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(65, 54)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(145, 20)
        Me.txtLastName.TabIndex = 4
        '
        'lblFullName
        '
        Me.lblFullName.AutoSize = True
        Me.lblFullName.Location = New System.Drawing.Point(1, 94)
        Me.lblFullName.Name = "lblFullName"
        Me.lblFullName.Size = New System.Drawing.Size(54, 13)
        Me.lblFullName.TabIndex = 7
        Me.lblFullName.Text = "Full Name"
        '
        'txtFullName
        '
        Me.txtFullName.Enabled = False
        Me.txtFullName.Location = New System.Drawing.Point(65, 91)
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
        Me.gbxName.Location = New System.Drawing.Point(10, 8)
        Me.gbxName.Name = "gbxName"
        Me.gbxName.Size = New System.Drawing.Size(221, 123)
        Me.gbxName.TabIndex = 9
        Me.gbxName.TabStop = False
        Me.gbxName.Text = "Name Info"
        '
        'gbxConversion
        '
        Me.gbxConversion.Controls.Add(Me.txtCentimeters)
        Me.gbxConversion.Controls.Add(Me.lblCentimeters)
        Me.gbxConversion.Controls.Add(Me.lblInches)
        Me.gbxConversion.Controls.Add(Me.txtInches)
        Me.gbxConversion.Location = New System.Drawing.Point(11, 149)
        Me.gbxConversion.Name = "gbxConversion"
        Me.gbxConversion.Size = New System.Drawing.Size(219, 89)
        Me.gbxConversion.TabIndex = 10
        Me.gbxConversion.TabStop = False
        Me.gbxConversion.Text = "Conversion Info"
        '
        'txtCentimeters
        '
        Me.txtCentimeters.Enabled = False
        Me.txtCentimeters.Location = New System.Drawing.Point(64, 54)
        Me.txtCentimeters.Name = "txtCentimeters"
        Me.txtCentimeters.Size = New System.Drawing.Size(145, 20)
        Me.txtCentimeters.TabIndex = 8
        '
        'lblCentimeters
        '
        Me.lblCentimeters.AutoSize = True
        Me.lblCentimeters.Location = New System.Drawing.Point(1, 57)
        Me.lblCentimeters.Name = "lblCentimeters"
        Me.lblCentimeters.Size = New System.Drawing.Size(62, 13)
        Me.lblCentimeters.TabIndex = 7
        Me.lblCentimeters.Text = "Centimeters"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(243, 315)
        Me.Controls.Add(Me.gbxConversion)
        Me.Controls.Add(Me.gbxName)
        Me.Controls.Add(Me.btnConvert)
        Me.Name = "frmMain"
        Me.Text = "Conversion Calculator"
        Me.gbxName.ResumeLayout(False)
        Me.gbxName.PerformLayout()
        Me.gbxConversion.ResumeLayout(False)
        Me.gbxConversion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnConvert As System.Windows.Forms.Button
    Friend WithEvents lblInches As System.Windows.Forms.Label
    Friend WithEvents txtInches As System.Windows.Forms.TextBox
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblFullName As System.Windows.Forms.Label
    Friend WithEvents txtFullName As System.Windows.Forms.TextBox
    Friend WithEvents gbxName As System.Windows.Forms.GroupBox
    Friend WithEvents gbxConversion As System.Windows.Forms.GroupBox
    Friend WithEvents txtCentimeters As System.Windows.Forms.TextBox
    Friend WithEvents lblCentimeters As System.Windows.Forms.Label

End Class
