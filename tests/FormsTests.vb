Imports System.Windows.Forms
Imports Project1.My
Imports Xunit

Public Class FormsTests
    ' The entry point runs Form1, and closing it ends the program.
    <Fact>
    Public Sub EntryPointStartsForm1UntilItCloses()
        Dim shown As Boolean
        Dim onIdle As EventHandler = Sub()
                                         shown = MyProject.Forms.Form1.Visible
                                         MyProject.Forms.Form1.Close()
                                     End Sub
        AddHandler Application.Idle, onIdle
        Try
            GetType(Project1.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.True(shown)
    End Sub

    ' The first page's button shows the конспект with its code window and pictures.
    <Fact>
    Public Sub FirstPageOpensKonspekt()
        Dim first = MyProject.Forms.Form1
        first.Show()
        first.Command1.PerformClick()
        Dim konspekt = MyProject.Forms.Form2
        Assert.True(konspekt.Visible)
        Assert.False(first.Visible)
        Assert.Equal("окно кода", konspekt.Combo1.Text)
        Assert.Equal(20, konspekt.Combo1.Items.Count)
        Assert.StartsWith(" Private Sub Button1_Click", CStr(konspekt.Combo1.Items(0)))
        Assert.NotNull(konspekt.Image1.Image)
        Assert.NotNull(konspekt.PictureBox1.Image)
    End Sub

    ' "на первую страницу" hides the конспект for reuse and shows Form1 again.
    <Fact>
    Public Sub BackToFirstPageKeepsKonspekt()
        Dim first = MyProject.Forms.Form1
        first.Show()
        first.Command1.PerformClick()
        Dim konspekt = MyProject.Forms.Form2
        konspekt.Command1.PerformClick()
        Assert.True(first.Visible)
        Assert.False(konspekt.Visible)
        Assert.False(konspekt.IsDisposed)
        first.Command1.PerformClick()
        Assert.Same(konspekt, MyProject.Forms.Form2)
        Assert.True(konspekt.Visible)
    End Sub
End Class
