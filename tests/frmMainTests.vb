''' <summary>
''' Each test drives the converter window through its named controls: xUnit builds a new instance
''' per test, so every test gets its own shown form, which Dispose releases afterwards. The helpers
''' look controls up by name in form.Controls, so only controls placed directly on the form are
''' reachable. A test types coordinates into the three text boxes, clicks a button by name and reads
''' the three result labels. The empty-field test uses a timer that closes any window other than
''' form, so a modal message cannot block the click.
''' </summary>
Public Class frmMainTests
    Implements IDisposable

    Private ReadOnly form As New frmMain()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Text(name As String) As String
        Return form.Controls(name).Text
    End Function

    Private Sub Enter(x As String, y As String, z As String)
        form.Controls("txtNetherX").Text = x
        form.Controls("txtNetherY").Text = y
        form.Controls("txtNetherZ").Text = z
    End Sub

    Private Sub Click(name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartOpensTheWindowWithItsIcon()
        Assert.True(form.Visible)
        Assert.Equal("OverNether", form.Text)
        Assert.Equal(FormStartPosition.CenterScreen, form.StartPosition)
        Assert.NotNull(form.Icon)
    End Sub

    <Fact>
    Public Sub NetherToOverworldMultipliesXAndZByEight()
        Enter("10", "64", "-3")
        Click("btnCalcNROW")
        Assert.Equal({"80", "64", "-24"}, {Text("lblOverworldX"), Text("lblOverworldY"), Text("lblOverworldZ")})
    End Sub

    <Fact>
    Public Sub OverworldToNetherDividesXAndZByEightFlooringDown()
        ' Worked example: 12/8 = 1.5 floors to 1, and -3/8 = -0.375 floors to -1, where truncation
        ' would give 0.
        Enter("12", "70", "-3")
        Click("btnCalcOWNR")
        Assert.Equal({"1", "70", "-1"}, {Text("lblOverworldX"), Text("lblOverworldY"), Text("lblOverworldZ")})
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxesAndResults()
        Enter("10", "64", "-3")
        Click("btnCalcNROW")
        Click("btnClear")
        For Each name In {"txtNetherX", "txtNetherY", "txtNetherZ", "lblOverworldX", "lblOverworldY", "lblOverworldZ"}
            Assert.Equal("", Text(name))
        Next
    End Sub

    <Fact>
    Public Sub EmptyFieldShowsAMessageAndKeepsTheLastResult()
        For Each button In {"btnCalcNROW", "btnCalcOWNR"}
            Enter("10", "64", "-3")
            Click(button)
            Dim before = {Text("lblOverworldX"), Text("lblOverworldY"), Text("lblOverworldZ")}
            Enter("5", "", "1")
            Dim shown = False
            ' The Tick handler runs on the UI thread while the modal dialog pumps messages, so
            ' closing the dialog lets Click return.
            Using closer As New Timer With {.Interval = 100, .Enabled = True}
                AddHandler closer.Tick, Sub()
                                            ' ToList snapshots OpenForms, because closing a form
                                            ' changes that collection during the loop.
                                            For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                If open IsNot form Then shown = True : open.Close()
                                            Next
                                        End Sub
                Click(button)
            End Using
            Assert.True(shown)
            ' A rejected input must leave the previous results on the labels.
            Assert.Equal(before, {Text("lblOverworldX"), Text("lblOverworldY"), Text("lblOverworldZ")})
        Next
    End Sub
End Class
