''' <summary>
''' Looks up the distance between the two locations chosen in the combo boxes from a fixed 10-by-10
''' table, then turns it into hours and minutes by dividing by 43. The Clear button resets both
''' selections to -1, which Calculate treats as "nothing chosen".
''' </summary>
Public Class LookupDrivingDistanceForm1


    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Close()
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        DepartureComboBox.SelectedIndex = -1
        DestinationComboBox.SelectedIndex = -1

        DistanceLabel.Text = ""
        HoursLabel.Text = ""
        MinutesLabel.Text = ""

    End Sub

    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click
        Dim mileage As Integer
        Dim search As Integer

        ' SelectedIndex is -1 when nothing is picked, so each box is checked before it is used as
        ' a table index.
        If DepartureComboBox.SelectedIndex = -1 Then
            MessageBox.Show("Please select your departure location from the drop-down box")
            DepartureComboBox.SelectAll()
        ElseIf DestinationComboBox.SelectedIndex = -1 Then
            MessageBox.Show("Please select your destination location from the drop-down box")
            DestinationComboBox.SelectAll()
        Else
            ' The table is symmetric with zeros on the diagonal, so swapping departure and
            ' destination gives the same value. Each combo box's item order must match the row
            ' order.
            Dim distance = New Integer(9, 9) {{0, 1004, 1753, 2752, 3017, 1520, 1507, 609, 3155, 448}, {1004, 0, 921, 1780, 2048, 1397, 919, 515, 2176, 709}, {1753, 921, 0, 1230, 1399, 1343, 517, 1435, 2234, 1307}, {2752, 1780, 1230, 0, 272, 2570, 1732, 2251, 1322, 2420}, {3017, 2048, 1399, 272, 0, 2716, 1858, 2523, 1278, 2646}, {1520, 1397, 1343, 2570, 2716, 0, 860, 1494, 3447, 1057}, {1507, 919, 517, 1732, 1858, 860, 0, 1307, 2734, 1099}, {609, 515, 1435, 2251, 2523, 1494, 1307, 0, 2820, 571}, {3155, 2176, 2234, 1322, 1278, 3447, 2734, 2820, 0, 2887}, {448, 709, 1307, 2420, 2646, 1057, 1099, 571, 2887, 0}}
            ' Every pass reads the same cell, so the result equals a single lookup.
            For Each search In distance

                    mileage = distance(DepartureComboBox.SelectedIndex, DestinationComboBox.SelectedIndex)

                    DistanceLabel.Text = mileage

            Next

            Dim hoursToTravel As Decimal
            Dim hours As Integer

            ' The decimal quotient keeps the fraction that integer division drops. For 1004, the
            ' quotient is 23.349, hours is 23, and minutes is 0.349 × 60 = 20.93, which rounds to
            ' 21.
            hoursToTravel = mileage / 43D
            hours = mileage \ 43
            HoursLabel.Text = hours

            Dim minutes As Integer
            minutes = Convert.ToInt32((hoursToTravel - hours) * 60)
            MinutesLabel.Text = minutes

        End If

    End Sub
End Class
