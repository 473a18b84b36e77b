' One test for each job of Form1, on the form shown and loaded as the program shows it.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As Form

    ' The program's own start names the main form.
    Public Sub New()
        ' CreateInstance with True for nonPublic builds the program's own application object, and
        ' invoking its protected OnCreateMainForm through reflection makes it choose the main form
        ' the same way it does at start-up, so the tests run on that very form.
        Dim app As Object = Activator.CreateInstance(GetType(Form1).Assembly.GetType("SFNET_Example_VS2005___VB.My.MyApplication"), True)
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        ' app is typed Object, so ApplicationContext.MainForm is read by late binding.
        form = app.ApplicationContext.MainForm
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Part(ByVal name As String) As Control
        Return form.Controls(name)
    End Function

    ' Raises Scroll the way a user's drag does.
    Private Sub Drag(ByVal name As String, ByVal value As Integer)
        Dim bar As TrackBar = Part(name)
        bar.Value = value
        ' Setting Value alone does not raise Scroll, because TrackBar raises it only for user
        ' movement, so OnScroll is invoked to run the form's Scroll handlers as a drag would.
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
    End Sub

    Private Function ValveBands() As Boolean()
        Dim valve As StandardControl = Part("sfnetValve")
        ' Only the first two bands are read, so each test assertion compares a pair of on/off
        ' states.
        Return {valve.BandsCollection(0).DiscreteValue, valve.BandsCollection(1).DiscreteValue}
    End Function

    <Fact>
    Public Sub LoadSetsTheDefaults()
        Assert.Equal(0, CType(Part("trackbarLevel"), TrackBar).Value)
        Assert.Equal({"100", "0", "0"}, {Part("textboxLevelMax").Text, Part("textboxLevelMin").Text, Part("textboxLevelInt").Text})
        Assert.Equal(0, CType(Part("sfnetBlower"), StandardControl).AnalogIntValue1)
        Assert.Equal(0, CType(Part("sfnetCutaway"), CutawayControl).Level)
        ' The valve starts with its first band on and its second off.
        Assert.Equal({True, False}, ValveBands())
    End Sub

    <Fact>
    Public Sub LevelBarDrivesBlowerCutawayAndText()
        Drag("trackbarLevel", 60)
        Assert.Equal(60, CType(Part("sfnetBlower"), StandardControl).AnalogIntValue1)
        Assert.Equal(60, CType(Part("sfnetCutaway"), CutawayControl).Level)
        Assert.Equal("60", Part("textboxLevelInt").Text)
    End Sub

    <Fact>
    Public Sub ValveButtonsSwitchTheBands()
        CType(Part("radiobuttonValveOff"), RadioButton).Checked = True
        Assert.Equal({False, True}, ValveBands())
        CType(Part("radiobuttonValveOn"), RadioButton).Checked = True
        Assert.Equal({True, False}, ValveBands())
    End Sub

    <Fact>
    Public Sub TruckBarMovesTheTruckFromItsStart()
        Dim truck As Control = Part("sfnetTruck")
        Dim start As Integer = truck.Left
        Drag("trackbarTruck", 100)
        ' At the bar's end the truck's right edge must land on the form's width or one pixel short
        ' of it.
        Assert.InRange(truck.Right, form.Width - 1, form.Width)
        Drag("trackbarTruck", 0)
        ' Returning the bar to 0 must put the truck back exactly where it started.
        Assert.Equal(start, truck.Left)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        CType(Part("buttonExit"), Button).PerformClick()
        ' No open forms remain once Exit has run, so the click has closed the form.
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

End Class
