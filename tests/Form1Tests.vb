' Drives Form1 as a user does: the form is shown so Form1_Load runs, and a button is pressed by
' raising its MouseDown and MouseUp, or a tap by raising Click.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Showing the form creates its controls, so every test starts with Panel1 open and both
        ' lists set to their first entries.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit makes a new instance of the class for each test and disposes it afterwards, so no
        ' test sees another's form.
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Searches child controls too, so controls inside the panels are found. An unknown name
        ' gives an empty array, and indexing it throws.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        ' The OnX methods are protected, so reflection is needed to reach them. Calling one raises
        ' the event, and the form's Handles methods run just as they would for a real tap.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Private Sub Press(name As String)
        Dim button As Control = Find(Of Control)(name)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        ' Down must come before up, because down only swaps in the pressed image and up is where
        ' the button acts.
        Raise(button, "OnMouseDown", e)
        Raise(button, "OnMouseUp", e)
    End Sub

    Private Sub Tap(name As String)
        Raise(Find(Of Control)(name), "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub StartShowsTheWarningAndChoosesTheFirstEntries()
        Assert.True(Find(Of Panel)("Panel1").Visible)
        Assert.Contains("medico", Find(Of Label)("Label4").Text)
        Assert.Equal("Abete", Find(Of ComboBox)("ComboBox1").SelectedItem)
        Assert.Equal("Acidità gastrica", Find(Of ComboBox)("ComboBox2").SelectedItem)
    End Sub

    <Fact>
    Public Sub WarningClosesOnATapAndTheInfoButtonShowsItAgain()
        Dim warning As Panel = Find(Of Panel)("Panel1")
        For Each target As String In New String() {"Panel1", "Label3", "Label4"}
            ' On the first pass the warning is already open from Load. Pressing the info button is
            ' what reopens it before the second and third targets are tapped.
            Press("PictureBox5")
            Assert.True(warning.Visible)
            Tap(target)
            Assert.False(warning.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ExitButtonEndsTheProgram()
        Press("PictureBox3")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub RemediesShowTheChosenRecipeAndBackResetsTheList()
        Dim ailments As ComboBox = Find(Of ComboBox)("ComboBox2")
        Dim recipe As TextBox = Find(Of TextBox)("TextBox2")
        Press("PictureBox8")
        Assert.True(Find(Of Panel)("Panel3").Visible)
        ailments.SelectedItem = "Acne"
        Assert.Contains("Bardana radice", recipe.Text)
        ailments.SelectedItem = "Vomito"
        Assert.Contains("semi di Aneto", recipe.Text)
        ' Clearing the selection is expected to leave the last recipe on screen, not blank it.
        ailments.SelectedIndex = -1
        Assert.Contains("semi di Aneto", recipe.Text)
        Press("PictureBox17")
        Assert.Equal("Acidità gastrica", ailments.SelectedItem)
        Assert.False(Find(Of Panel)("Panel3").Visible)
    End Sub

    <Fact>
    Public Sub LayoutScalesWithTheFormWidth()
        ' Setting Width raises Resize, and 140 × (480 / 240) = 280 in both branches. This holds
        ' only when the primary screen is one of the listed sizes and in portrait; otherwise
        ' Resize moves nothing.
        form.Width = 480
        Assert.Equal(280, Find(Of PictureBox)("PictureBox9").Left)
    End Sub

    <Fact>
    Public Sub PlantsShowThePhotoFromTheProgramFolderAndBackResetsTheList()
        Dim plants As ComboBox = Find(Of ComboBox)("ComboBox1")
        Dim photo As PictureBox = Find(Of PictureBox)("PictureBox14")
        Assert.Equal(Path.GetDirectoryName(GetType(Form1).Assembly.Location), form.dir)
        Press("PictureBox10")
        Assert.True(Find(Of Panel)("Panel2").Visible)
        Dim shown As Image = photo.Image
        For Each plant As String In New String() {"Achillea", "Ippocastano"}
            plants.SelectedItem = plant
            Assert.NotNull(photo.Image)
            Assert.NotSame(shown, photo.Image)
            shown = photo.Image
        Next
        plants.SelectedIndex = -1
        ' With no plant chosen, the photo must stay the same Image object, not be reloaded.
        Assert.Same(shown, photo.Image)
        Press("PictureBox12")
        Assert.False(Find(Of Panel)("Panel2").Visible)
        Assert.Equal("Abete", plants.SelectedItem)
    End Sub

    <Fact>
    Public Sub TappingThePhotoShowsThePlantInformationAndBackHidesItFirst()
        Dim plants As ComboBox = Find(Of ComboBox)("ComboBox1")
        Dim information As TextBox = Find(Of TextBox)("TextBox1")
        Press("PictureBox10")
        plants.SelectedItem = "Ippocastano"
        Tap("PictureBox14")
        Assert.True(information.Visible)
        Assert.Contains("Aesculus hippocastanum", information.Text)
        ' The first press only hides the information. The panel stays open until the second press.
        Press("PictureBox12")
        Assert.False(information.Visible)
        Assert.True(Find(Of Panel)("Panel2").Visible)
        Press("PictureBox12")
        Assert.False(Find(Of Panel)("Panel2").Visible)
    End Sub

    <Fact>
    Public Sub TappingThePhotoWithNoPlantChosenShowsNothing()
        Press("PictureBox10")
        Find(Of ComboBox)("ComboBox1").SelectedIndex = -1
        Tap("PictureBox14")
        Assert.False(Find(Of TextBox)("TextBox1").Visible)
    End Sub

    ' Each list entry is matched by its own Case; a missing or misspelled one would leave the
    ' previous photo, information or recipe on screen, and a missing photo file would throw.
    <Fact>
    Public Sub EveryPlantHasItsOwnPhotoAndInformation()
        Dim plants As ComboBox = Find(Of ComboBox)("ComboBox1")
        Dim photo As PictureBox = Find(Of PictureBox)("PictureBox14")
        Dim information As TextBox = Find(Of TextBox)("TextBox1")
        Press("PictureBox10")
        ' The loop starts at 1 because index 0 is already selected by Load, so choosing it again
        ' would change nothing. Each step compares only with the previous entry, so only adjacent
        ' duplicates are caught.
        Assert.Equal(155, plants.Items.Count)
        For i As Integer = 1 To plants.Items.Count - 1
            Dim shown As Image = photo.Image
            Dim before As String = information.Text
            plants.SelectedIndex = i
            Tap("PictureBox14")
            Assert.NotSame(shown, photo.Image)
            Assert.NotEqual(before, information.Text)
            Assert.StartsWith("Nome scientifico:", information.Text)
        Next
    End Sub

    <Fact>
    Public Sub EveryAilmentHasItsOwnRecipe()
        Dim ailments As ComboBox = Find(Of ComboBox)("ComboBox2")
        Dim recipe As TextBox = Find(Of TextBox)("TextBox2")
        ' As with the plants, index 0 is already selected, so the loop starts at 1. Each recipe
        ' only has to differ from the one before it.
        Assert.Equal(77, ailments.Items.Count)
        For i As Integer = 1 To ailments.Items.Count - 1
            Dim before As String = recipe.Text
            ailments.SelectedIndex = i
            Assert.NotEqual(before, recipe.Text)
        Next
    End Sub

End Class
