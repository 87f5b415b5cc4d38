' The forms share Application.OpenForms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the pupil for the tests. Under Mono a MessageBox and an InputBox are modal forms in
''' Application.OpenForms: a timer on the test's thread writes down the text of each message box and
''' closes it, and writes down each question and types the next answer into its InputBox.
''' </summary>
Public Class Pupil
    ''' <summary>The texts of the message boxes and of the questions, in the order they came.</summary>
    Public ReadOnly Seen As New List(Of String)
    ''' <summary>When set, its text is written down in Seen as each question comes.</summary>
    Public LookAt As Control
    Private ReadOnly answers As Queue(Of String)
    Private WithEvents clock As Timer

    Private Sub New(answers As String())
        Me.answers = New Queue(Of String)(answers)
    End Sub

    ''' <summary>
    ''' Runs a scenario on a thread of its own, as a new start of the program: the default instances
    ''' of the forms (My.Forms) and the message queue belong to the thread, so that the state of a
    ''' form or an Application.Exit reaches no other test. The forms left open are closed after it.
    ''' </summary>
    Public Shared Function Play(scenario As Action(Of Pupil), ParamArray answers As String()) As Pupil
        Dim pupil As New Pupil(answers)
        Dim failure As Exception = Nothing
        Dim run As New Threading.Thread(
            Sub()
                pupil.clock = New Timer With {.Interval = 10, .Enabled = True}
                Try
                    scenario(pupil)
                Catch ex As Exception
                    failure = ex
                End Try
                pupil.clock.Stop()
                For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                    form.Close()
                Next
            End Sub) With {.IsBackground = True}
        run.Start()
        Assert.True(run.Join(60000), "the program still runs after a minute: " & String.Join(" | ", pupil.Seen))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return pupil
    End Function

    ''' <summary>The pupil's click on a label, which has no PerformClick.</summary>
    Public Shared Sub Click(label As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    ''' <summary>Starts Form1 in demo mode and types a key: Form1 opens the data window.</summary>
    Public Function OpenData() As esamedati
        Dim main As New Form1()
        main.Show()
        main.Button2.PerformClick()
        main.BtnAvvio.PerformClick()
        main.TextBox1.Text = "S"
        Seen.Clear()
        Return Application.OpenForms.OfType(Of esamedati)().Single()
    End Function

    ''' <summary>Opens the data window and copies the five data.</summary>
    Public Function CopyData() As esamedati
        Dim data = OpenData()
        Click(data.Label1)
        For Each copy In {data.TextBox1, data.TextBox2, data.TextBox3, data.TextBox4, data.TextBox5}
            copy.Text = "k"
        Next
        Seen.Clear()
        Return data
    End Function

    ''' <summary>Writes the numbers and the unknowns: the data window opens the reasoning window.</summary>
    Public Function OpenReasoning() As RAGIONAMENTO
        Dim data = CopyData()
        data.btnnumeri.PerformClick()
        data.TextBox6.Text = "160"
        data.TextBox7.Text = "280"
        data.TextBox8.Text = "200"
        data.TextBox9.Text = "y"
        data.TextBox10.Text = "x"
        data.btnRagionamento.PerformClick()
        Seen.Clear()
        Return Application.OpenForms.OfType(Of RAGIONAMENTO)().Single()
    End Function

    ''' <summary>Opens the reasoning window and clicks through the reasoning chain up to the questions.</summary>
    Public Function OpenQuestions() As RAGIONAMENTO
        Dim reasoning = OpenReasoning()
        reasoning.Button1.PerformClick()
        For Each chain In ReasoningChain(reasoning)
            Click(chain)
        Next
        Seen.Clear()
        Return reasoning
    End Function

    ''' <summary>The labels of the reasoning, in the order in which each click shows the next.</summary>
    Public Shared Function ReasoningChain(reasoning As RAGIONAMENTO) As Label()
        Return {reasoning.lblRagionamento, reasoning.Label6, reasoning.lblDatox, reasoning.LblDatoy, reasoning.LblDato1,
                reasoning.Label5, reasoning.LblDatoy2, reasoning.LblDato2, reasoning.LblDato3}
    End Function

    Private Sub clock_Tick(sender As Object, e As EventArgs) Handles clock.Tick
        Dim box = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None)
        If box Is Nothing Then Return
        Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If message IsNot Nothing Then
            Seen.Add(message.GetValue(box))
            box.Close()
        Else
            If LookAt IsNot Nothing Then Seen.Add(LookAt.Text)
            Seen.Add(box.Controls.OfType(Of Label)().Single().Text)
            If answers.Count = 0 Then Throw New InvalidOperationException("a question with no answer left: " & Seen.Last())
            box.Controls.OfType(Of TextBox)().Single().Text = answers.Dequeue()
            box.AcceptButton.PerformClick()
        End If
    End Sub
End Class
