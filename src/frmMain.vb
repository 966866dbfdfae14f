Public Class frmMain

    ''' <summary>
    ''' Example: 10 inches times 2.54 gives 25.4 centimeters.
    ''' </summary>
    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click

        'Declare constants
        Const dblCENTIMETERS_PER_INCH = 2.54

        'Declare variables
        Dim dblInches As Double
        Dim strFirstName As String
        Dim strLastName As String

        'Set variables to text box values
        If Not Double.TryParse(txtInches.Text, dblInches) Then
            MessageBox.Show("Please enter the inches as a number.", Me.Text)
            Exit Sub
        End If
        strFirstName = txtFirstName.Text
        strLastName = txtLastName.Text

        'Set text boxes to variable values
        txtCentimeters.Text = dblInches * dblCENTIMETERS_PER_INCH
        ' A space is always added, so an empty first name leaves a leading space.
        txtFullName.Text = strFirstName & " " & strLastName

    End Sub
End Class
