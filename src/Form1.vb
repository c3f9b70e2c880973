Imports System.Windows.Forms

Public Class Form1


    ''' <summary>
    ''' Index of the flag shown in quiz mode. It is compared with ListBox1.SelectedIndex, so the
    ''' list rows must be in the same order as the ImageList1 images.
    ''' </summary>
    Dim NumeroBandiera As Integer
    Dim NomeBandiera As Integer
    ''' <summary>
    ''' Decides what a list selection means: False shows the chosen flag, True checks the selection
    ''' as a quiz answer.
    ''' </summary>
    Dim Quiz As Boolean

    Private Sub ListBox1_SelectedIndexChanged() Handles ListBox1.SelectedIndexChanged
        Label3.Text = ListBox1.SelectedIndex

        If Quiz = False Then
            PictureBox1.Image = ImageList1.Images.Item(ListBox1.SelectedIndex)

        Else
            ControllaRisposta()
        End If


    End Sub
    Private Sub ControllaRisposta()
        ' An answer is correct only when the selected row's index equals the random image index.
        If ListBox1.SelectedIndex = NumeroBandiera Then
            Label1.Text = "Esatto!"
        Else
            Label1.Text = "No, prova ancora."
        End If
    End Sub
    Private Sub Button1_Click() Handles Button1.Click
        Dim Random As New Random

        Randomize()
        ' Random.Next(n) returns a value from 0 to n-1, so with 5 images the index is between 0
        ' and 4.
        NumeroBandiera = Random.Next(ImageList1.Images.Count)
        PictureBox1.Image = ImageList1.Images.Item(NumeroBandiera)
        Label1.Text = "Che bandiera" & vbCrLf & " è questa?"
    End Sub

    Private Sub BandiereToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BandiereToolStripMenuItem.Click
        Quiz = False
        Button1.Visible = False
        Label1.Visible = False
        ' The picture stays empty until the user selects a row.
        PictureBox1.Image = Nothing
    End Sub

    Private Sub QuizToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuizToolStripMenuItem.Click
        Quiz = True
        Button1.Visible = True
        Label1.Visible = True
        ' Picks and shows the first quiz flag right away, as a click on Button1 would.
        Button1.PerformClick()


    End Sub

    Private Sub GuidaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuidaToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Application.Exit()
    End Sub
End Class
