Public Class Form1


#Region "Form and Control Event Handlers"


    Private Sub trackbarTruck_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles trackbarTruck.Scroll

        ' Uses StartTruck and DistanceMultiplier from Form1_Load. The Double result is rounded to
        ' an Integer when assigned to Left.
        sfnetTruck.Left = StartTruck + (Me.trackbarTruck.Value * DistanceMultiplier)

    End Sub

    ''' <summary>
    ''' The 0 to 100 range matches the blower's band breakpoints of 90, 80, 70, 50, 30, 20 and 0.
    ''' </summary>
    Private Sub trackbarLevel_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles trackbarLevel.Scroll

        ' Read the value from the track bar and send this value in as the analog level to the Symbol Factory
        ' .NET "Blower" symbol
        sfnetBlower.AnalogIntValue1 = trackbarLevel.Value

        ' Read the value from the track bar and send this value in as the level to the Symbol Factory
        ' .NET "Cutaway Tank" symbol control
        sfnetCutaway.Level = trackbarLevel.Value

        ' Read the value from the trackbar and display it in the level textbox on the form
        textboxLevelInt.Text = trackbarLevel.Value.ToString()

    End Sub


    Private Sub radiobuttonValveOn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radiobuttonValveOn.CheckedChanged

        ' If the valve on radio button is selected then assign a true value to the first Symbol Factory 
        ' "Valve" band and a false value to the second Symbol Factory "Valve" band.
        If (sfnetValve.BandsCollection.Count > 0) Then
            sfnetValve.BandsCollection(0).DiscreteValue = True
            sfnetValve.BandsCollection(1).DiscreteValue = False
        End If

    End Sub

    Private Sub radiobuttonValveOff_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radiobuttonValveOff.CheckedChanged

        ' If the valve off radio button is selected then assign a false value to the first Symbol Factory 
        ' "Valve" band and a true value to the second Symbol Factory "Valve" band.
        If (sfnetValve.BandsCollection.Count > 0) Then
            sfnetValve.BandsCollection(0).DiscreteValue = False
            sfnetValve.BandsCollection(1).DiscreteValue = True
        End If

    End Sub


    Private Sub buttonExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles buttonExit.Click

        ' If the Exit button is clicked then exit the application
        Application.Exit()

    End Sub


#End Region

#Region "User Code"


    ''' <summary>
    ''' Set only in Form1_Load.
    ''' </summary>
    Private DistanceMultiplier As Double

    Private StartTruck As Integer

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Set the default value for the trackbar to reflect a 0 LEVEL
        Me.trackbarLevel.Value = 0

        ' Read the value from the track bar and send this value in as the level to the Symbol Factory
        ' .NET "Cutaway Tank" symbol control
        sfnetCutaway.Level = trackbarLevel.Value

        ' Read the value from the track bar and send this in as the analog level to the Symbol Factory
        ' .NET "Blower" symbol
        sfnetBlower.AnalogIntValue1 = trackbarLevel.Value

        ' Fill the trackbar end settings in the textboxes on the form
        textboxLevelMax.Text = trackbarLevel.Maximum.ToString()
        textboxLevelMin.Text = trackbarLevel.Minimum.ToString()

        ' Read the value from the trackbar and display it in the text box on the form
        textboxLevelInt.Text = trackbarLevel.Value.ToString

        ' The valve on radio button is selected by default, so set the valve bands accordingly
        sfnetValve.BandsCollection(0).DiscreteValue = True
        sfnetValve.BandsCollection(1).DiscreteValue = False

        ' Set up the values for the truck moving across the screen
        Dim Distance As Integer = Me.Size.Width - Me.sfnetTruck.Width - Me.sfnetTruck.Left
        ' Pixels moved per trackbar step, so the maximum value puts the truck's right edge at the
        ' form's outer width. A form 640 pixels wide gives (640 - 136 - 8) / 100 = 4.96. Maximum
        ' must exceed Minimum.
        DistanceMultiplier = Distance / (trackbarTruck.Maximum - trackbarTruck.Minimum)

        ' Setting Value in code does not raise Scroll, so the truck does not move here.
        trackbarTruck.Value = 0
        ' Taken after Distance is computed, so all movement is measured from the truck's designer
        ' position.
        StartTruck = sfnetTruck.Left
        ' With Value at 0, this leaves the truck at StartTruck.
        Me.sfnetTruck.Left = Me.StartTruck + (Me.trackbarTruck.Value * Me.DistanceMultiplier)

    End Sub


#End Region


End Class
