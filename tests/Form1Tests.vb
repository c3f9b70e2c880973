Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance of this class for each test, so every test gets a freshly shown
''' Form1, and Dispose runs after each one.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Finestra As New Form1

    Public Sub New()
        ' Showing the form raises its Load event, so the list and flags are filled before any test
        ' reads them.
        Finestra.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first because closing a form changes
        ' Application.OpenForms while it is being walked; this also closes the Form2 window that
        ' the Guida test leaves open.
        For Each Aperta As Form In Application.OpenForms.Cast(Of Form).ToList()
            Aperta.Close()
        Next
        Finestra.Dispose()
    End Sub

    <Fact>
    Public Sub OpensWithEveryCountryAndFlag()
        ' The 51 list entries and 51 images stay in step, one flag per country.
        Assert.Equal(51, Finestra.ListBox1.Items.Count)
        Assert.Equal(51, Finestra.ImageList1.Images.Count)
    End Sub

    <Fact>
    Public Sub BandiereShowsTheChosenFlagAndEndsTheQuiz()
        Finestra.ListBox1.SelectedIndex = 5
        Assert.NotNull(Finestra.PictureBox1.Image)
        ' Label3 shows the selected index, so index 5 gives "5".
        Assert.Equal("5", Finestra.Label3.Text)

        Finestra.QuizToolStripMenuItem.PerformClick()
        ' Going back to Bandiere from the quiz hides the quiz controls and clears the flag.
        Finestra.BandiereToolStripMenuItem.PerformClick()
        Assert.False(Finestra.Button1.Visible)
        Assert.False(Finestra.Label1.Visible)
        Assert.Null(Finestra.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub QuizAcceptsOnlyTheCountryOfTheFlag()
        Finestra.QuizToolStripMenuItem.PerformClick()
        Assert.Equal("Che bandiera" & vbCrLf & " è questa?", Finestra.Label1.Text)
        Assert.NotNull(Finestra.PictureBox1.Image)

        Dim Esatte As Integer = 0
        ' Of all 51 choices, exactly one should count as correct, and every other one should show
        ' the retry message.
        For Paese As Integer = 0 To 50
            Finestra.ListBox1.SelectedIndex = Paese
            If Finestra.Label1.Text = "Esatto!" Then
                Esatte += 1
            Else
                Assert.Equal("No, prova ancora.", Finestra.Label1.Text)
            End If
        Next
        Assert.Equal(1, Esatte)
    End Sub

    <Fact>
    Public Sub NuovaBandieraDrawsAFlagAndAsksAgain()
        Finestra.QuizToolStripMenuItem.PerformClick()
        Finestra.ListBox1.SelectedIndex = 0
        For Estrazione As Integer = 1 To 300
            ' Clearing the image first means each click must set a flag again, not just keep the
            ' previous one.
            Finestra.PictureBox1.Image = Nothing
            Finestra.Button1.PerformClick()
            Assert.NotNull(Finestra.PictureBox1.Image)
        Next
        ' After a new draw, the label asks the question again even though an answer was selected
        ' before.
        Assert.Equal("Che bandiera" & vbCrLf & " è questa?", Finestra.Label1.Text)
    End Sub

    <Fact>
    Public Sub GuidaOpensTheHelpWindow()
        Finestra.GuidaToolStripMenuItem.PerformClick()
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(Aperta) TypeOf Aperta Is Form2 AndAlso Aperta.Visible)
    End Sub

    <Fact>
    Public Sub EsciClosesTheWindow()
        Finestra.EsciToolStripMenuItem.PerformClick()
        Assert.False(Finestra.Visible)
    End Sub
End Class
