<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LookupDrivingDistanceForm1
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DestinationComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DestinationLabel = New System.Windows.Forms.Label()
        Me.DepartureLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.DistanceLabel = New System.Windows.Forms.Label()
        Me.DepartureComboBox = New System.Windows.Forms.ComboBox()
        Me.DrivingLabel = New System.Windows.Forms.Label()
        Me.HoursLabel = New System.Windows.Forms.Label()
        Me.MinutesLabel = New System.Windows.Forms.Label()
        Me.HrsLabel = New System.Windows.Forms.Label()
        Me.MinLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(65, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Project 8"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(65, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "ITS 128"
        '
        'DestinationComboBox
        '
        Me.DestinationComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DestinationComboBox.FormattingEnabled = True
        Me.DestinationComboBox.Items.AddRange(New Object() {"Boston", "Chicago", "Dallas", "Las Vegas", "Los Angleles", "Miami", "New Orleans", "Toronto", "Vancouver", "Washington D.C."})
        Me.DestinationComboBox.Location = New System.Drawing.Point(371, 141)
        Me.DestinationComboBox.Name = "DestinationComboBox"
        Me.DestinationComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DestinationComboBox.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(173, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Distance in Miles:"
        '
        'DestinationLabel
        '
        Me.DestinationLabel.AutoSize = True
        Me.DestinationLabel.Location = New System.Drawing.Point(368, 110)
        Me.DestinationLabel.Name = "DestinationLabel"
        Me.DestinationLabel.Size = New System.Drawing.Size(63, 13)
        Me.DestinationLabel.TabIndex = 24
        Me.DestinationLabel.Text = "De&stination:"
        '
        'DepartureLabel
        '
        Me.DepartureLabel.AutoSize = True
        Me.DepartureLabel.Location = New System.Drawing.Point(179, 110)
        Me.DepartureLabel.Name = "DepartureLabel"
        Me.DepartureLabel.Size = New System.Drawing.Size(57, 13)
        Me.DepartureLabel.TabIndex = 23
        Me.DepartureLabel.Text = "De&parture:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(65, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Jordan Lee"
        '
        'ExitButton
        '
        Me.ExitButton.Location = New System.Drawing.Point(495, 381)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(75, 23)
        Me.ExitButton.TabIndex = 21
        Me.ExitButton.Text = "E&xit"
        Me.ExitButton.UseVisualStyleBackColor = True
        '
        'ClearButton
        '
        Me.ClearButton.Location = New System.Drawing.Point(298, 381)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton.TabIndex = 20
        Me.ClearButton.Text = "C&lear"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'CalculateButton
        '
        Me.CalculateButton.Location = New System.Drawing.Point(103, 381)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.Size = New System.Drawing.Size(75, 23)
        Me.CalculateButton.TabIndex = 19
        Me.CalculateButton.Text = "&Calculate"
        Me.CalculateButton.UseVisualStyleBackColor = True
        '
        'DistanceLabel
        '
        Me.DistanceLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DistanceLabel.Location = New System.Drawing.Point(337, 222)
        Me.DistanceLabel.Name = "DistanceLabel"
        Me.DistanceLabel.Size = New System.Drawing.Size(100, 23)
        Me.DistanceLabel.TabIndex = 18
        '
        'DepartureComboBox
        '
        Me.DepartureComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DepartureComboBox.FormattingEnabled = True
        Me.DepartureComboBox.Items.AddRange(New Object() {"Boston", "Chicago", "Dallas", "Las Vegas", "Los Angleles", "Miami", "New Orleans", "Toronto", "Vancouver", "Washington D.C."})
        Me.DepartureComboBox.Location = New System.Drawing.Point(176, 141)
        Me.DepartureComboBox.Name = "DepartureComboBox"
        Me.DepartureComboBox.Size = New System.Drawing.Size(121, 21)
        Me.DepartureComboBox.TabIndex = 17
        '
        'DrivingLabel
        '
        Me.DrivingLabel.AutoSize = True
        Me.DrivingLabel.Location = New System.Drawing.Point(173, 282)
        Me.DrivingLabel.Name = "DrivingLabel"
        Me.DrivingLabel.Size = New System.Drawing.Size(122, 13)
        Me.DrivingLabel.TabIndex = 31
        Me.DrivingLabel.Text = "Driving Time @ 43MPH:"
        '
        'HoursLabel
        '
        Me.HoursLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HoursLabel.Location = New System.Drawing.Point(337, 281)
        Me.HoursLabel.Name = "HoursLabel"
        Me.HoursLabel.Size = New System.Drawing.Size(42, 23)
        Me.HoursLabel.TabIndex = 32
        '
        'MinutesLabel
        '
        Me.MinutesLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MinutesLabel.Location = New System.Drawing.Point(450, 281)
        Me.MinutesLabel.Name = "MinutesLabel"
        Me.MinutesLabel.Size = New System.Drawing.Size(42, 23)
        Me.MinutesLabel.TabIndex = 33
        '
        'HrsLabel
        '
        Me.HrsLabel.AutoSize = True
        Me.HrsLabel.Location = New System.Drawing.Point(385, 291)
        Me.HrsLabel.Name = "HrsLabel"
        Me.HrsLabel.Size = New System.Drawing.Size(21, 13)
        Me.HrsLabel.TabIndex = 34
        Me.HrsLabel.Text = "hrs"
        '
        'MinLabel
        '
        Me.MinLabel.AutoSize = True
        Me.MinLabel.Location = New System.Drawing.Point(498, 291)
        Me.MinLabel.Name = "MinLabel"
        Me.MinLabel.Size = New System.Drawing.Size(23, 13)
        Me.MinLabel.TabIndex = 35
        Me.MinLabel.Text = "min"
        '
        'LookupDrivingDistanceForm1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.MinLabel)
        Me.Controls.Add(Me.HrsLabel)
        Me.Controls.Add(Me.MinutesLabel)
        Me.Controls.Add(Me.HoursLabel)
        Me.Controls.Add(Me.DrivingLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DestinationComboBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DestinationLabel)
        Me.Controls.Add(Me.DepartureLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.ClearButton)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.DistanceLabel)
        Me.Controls.Add(Me.DepartureComboBox)
        Me.Name = "LookupDrivingDistanceForm1"
        Me.Text = "Lookup Driving Distance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DestinationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DestinationLabel As System.Windows.Forms.Label
    Friend WithEvents DepartureLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents DistanceLabel As System.Windows.Forms.Label
    Friend WithEvents DepartureComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DrivingLabel As System.Windows.Forms.Label
    Friend WithEvents HoursLabel As System.Windows.Forms.Label
    Friend WithEvents MinutesLabel As System.Windows.Forms.Label
    Friend WithEvents HrsLabel As System.Windows.Forms.Label
    Friend WithEvents MinLabel As System.Windows.Forms.Label

End Class
