Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Tests for the conversion form. One test runs the assembly's entry point on its own thread and
''' checks which form opens. The others use ClickConvert to build a form, fill its text boxes and
''' click Convert, then read the output boxes or any other window the click opened. Each test
''' disposes its form with Using.
''' </summary>
Public Class FrmMainTests

    <Fact>
    Public Sub StartOpensFrmMain()
        Dim failure As Exception = Nothing
        ' The entry point blocks while its form is open, so it runs on a separate thread and
        ' stores any exception in failure for the later assert.
        Dim program As New Thread(
            Sub()
                Try
                    GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment on the thread that shows forms.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        Dim opened As Form = Nothing
        ' Polls up to 100 times at 100 ms, about ten seconds, and stops early once a form opens or
        ' the program thread ends.
        For i = 1 To 100
            If Application.OpenForms.Count > 0 OrElse Not program.IsAlive Then Exit For
            Thread.Sleep(100)
        Next
        If Application.OpenForms.Count > 0 Then opened = Application.OpenForms(0)
        ' Close must run on the thread that owns the form, so Invoke marshals it there and the
        ' program thread can end within Join's ten-second limit.
        If opened IsNot Nothing Then opened.Invoke(New MethodInvoker(AddressOf opened.Close))
        program.Join(10000)
        Assert.Null(failure)
        Assert.IsType(Of frmMain)(opened)
        Assert.Equal("Conversion Calculator", opened.Text)
    End Sub

    Private Shared Function ClickConvert(inches As String, firstName As String, lastName As String) As frmMain
        Dim form As New frmMain
        form.Show()
        form.txtInches.Text = inches
        form.txtFirstName.Text = firstName
        form.txtLastName.Text = lastName
        ' PerformClick runs the click handler synchronously, so the text boxes hold their results
        ' when this returns.
        form.btnConvert.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub ConvertTurnsInchesIntoCentimeters()
        Using form = ClickConvert("10", "Ada", "Lovelace")
            Assert.Equal("25.4", form.txtCentimeters.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConvertAsksForANumberWhenInchesIsNotOne()
        Dim dialog As String = Nothing
        ' A modal dialog opened during the click keeps processing messages, so this timer still
        ' ticks, records the first non-frmMain window's title and closes it.
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If TypeOf open IsNot frmMain Then
                        dialog = open.Text
                        closer.Stop()
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Using form = ClickConvert("", "Ada", "Lovelace")
            Assert.Equal("Conversion Calculator", dialog)
            Assert.Equal("", form.txtCentimeters.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Ada", "Ada Lovelace")>
    <InlineData("", " Lovelace")>
    Public Sub ConvertJoinsFullName(firstName As String, fullName As String)
        Using form = ClickConvert("10", firstName, "Lovelace")
            Assert.Equal(fullName, form.txtFullName.Text)
        End Using
    End Sub
End Class
