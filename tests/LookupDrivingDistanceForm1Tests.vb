''' <summary>
''' Drives LookupDrivingDistanceForm1 through its buttons and checks the labels, selections and
''' window state each click leaves behind. ShownForm builds and shows a form with both city lists
''' preset, and Results reads the result labels in distance, hours, minutes order.
''' CalculateAnsweringMessage clicks Calculate while a timer closes the modal message box that the
''' click raises. The startup test runs the application's Main with a timer that clicks Exit, so
''' Main returns only once the window has closed.
''' </summary>
Public Class LookupDrivingDistanceForm1Tests

    ' Shows the form with the given cities picked in its two lists.
    Private Shared Function ShownForm(Optional departure As String = Nothing, Optional destination As String = Nothing) As LookupDrivingDistanceForm1
        Dim form As New LookupDrivingDistanceForm1()
        form.Show()
        ' Passing Nothing leaves that list without a selection, which is how the missing-city
        ' tests get an empty choice.
        form.DepartureComboBox.SelectedItem = departure
        form.DestinationComboBox.SelectedItem = destination
        Return form
    End Function

    Private Shared Function Results(form As LookupDrivingDistanceForm1) As String()
        Return {form.DistanceLabel.Text, form.HoursLabel.Text, form.MinutesLabel.Text}
    End Function

    ' Clicks Calculate and answers the modal message box it opens; returns the box's text fields.
    Private Shared Function CalculateAnsweringMessage(form As LookupDrivingDistanceForm1) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Until the message box is open there is no modal form, so the handler returns
                    ' and retries on the next tick.
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If box Is Nothing Then Return
                    timer.Stop()
                    ' All private String fields of the box are joined with "|", so callers must
                    ' use Contains rather than equality.
                    message = String.Join("|", box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                        Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(box)))
                    box.Close()
                End Sub
            timer.Start()
            ' The click does not return until the box is closed, because the box runs its own
            ' message loop and the timer ticks inside it.
            form.CalculateButton.PerformClick()
        End Using
        ' If no modal form ever appeared, this is still Nothing.
        Return message
    End Function

    <Fact>
    Public Sub StartOpensTheWindowAndExitEndsTheProgram()
        Dim main As LookupDrivingDistanceForm1 = Nothing
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    timer.Stop()
                    main = Application.OpenForms.OfType(Of LookupDrivingDistanceForm1)().Single()
                    main.ExitButton.PerformClick()
                End Sub
            timer.Start()
            ' Main blocks in the message loop until the main form closes, so the Exit click from
            ' the timer is what lets this line return.
            Global.Project_8.My.MyApplication.Main(New String() {})
        End Using
        Assert.Equal("Lookup Driving Distance", main.Text)
        Assert.Equal(10, main.DepartureComboBox.Items.Count)
        Assert.True(main.IsDisposed)
    End Sub

    ' Boston to Dallas, 1753 miles, takes 40.77 hours: 40 whole hours, not 41, and 46 minutes.
    <Theory>
    <InlineData("Boston", "Chicago", "1004", "23", "21")>
    <InlineData("Boston", "Dallas", "1753", "40", "46")>
    Public Sub CalculateShowsMilesAndDrivingTime(departure As String, destination As String, miles As String, hours As String, minutes As String)
        Using form = ShownForm(departure, destination)
            form.CalculateButton.PerformClick()
            Assert.Equal({miles, hours, minutes}, Results(form))
        End Using
    End Sub

    <Theory>
    <InlineData(Nothing, "Please select your departure location from the drop-down box")>
    <InlineData("Boston", "Please select your destination location from the drop-down box")>
    Public Sub CalculateAsksForTheMissingCity(departure As String, expected As String)
        Using form = ShownForm(departure)
            Assert.Contains(expected, CalculateAnsweringMessage(form))
            ' A missing city must leave all three result labels untouched and empty.
            Assert.Equal({"", "", ""}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesChoicesAndResults()
        Using form = ShownForm("Boston", "Chicago")
            form.CalculateButton.PerformClick()
            form.ClearButton.PerformClick()
            Assert.Equal({-1, -1}, {form.DepartureComboBox.SelectedIndex, form.DestinationComboBox.SelectedIndex})
            Assert.Equal({"", "", ""}, Results(form))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Using form = ShownForm()
            form.ExitButton.PerformClick()
            ' Exit must dispose the form, not merely hide it.
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
