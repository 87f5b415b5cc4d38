Public Class Form1Tests
    ''' <summary>Job 1: the program's own start opens Form1 with the yellow box and the demo choice.</summary>
    <Fact>
    Public Sub StartOpensForm1WithTheDemoChoice()
        Dim shown As Form1 = Nothing
        Pupil.Play(Sub(p)
                       Dim look As New Timer With {.Interval = 100, .Enabled = True}
                       AddHandler look.Tick, Sub()
                                                 look.Stop()
                                                 shown = Application.OpenForms.OfType(Of Form1)().Single()
                                                 Assert.True(shown.TextBox1.Visible)
                                                 Assert.Equal(Color.Yellow, shown.TextBox1.BackColor)
                                                 Assert.Equal({"Voglio" & vbCrLf & " la demo", "  NON   Voglio" & vbCrLf & " la demo"},
                                                              {shown.Button2.Text, shown.Button1.Text})
                                                 Assert.True(shown.Button1.Visible And shown.Button2.Visible)
                                                 Assert.False(shown.BtnAvvio.Visible)
                                                 shown.Close()
                                             End Sub
                       GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                   End Sub)
        Assert.NotNull(shown)
    End Sub
End Class
