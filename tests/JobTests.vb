''' <summary>
''' One test a job of shared/JOBS.md, each through Sub Main as the program starts. A Windows Forms
''' Timer, started before Sub Main, acts on the window it opens from inside its message loop.
''' </summary>
Public Class JobTests

    ' What each message box shows, read and closed by a timer while MsgBox waits.
    Private ReadOnly messages As New List(Of String)

    ''' <summary>Runs Sub Main with args, hands its window to act, then closes what is left open.</summary>
    Private Sub RunMain(ByVal act As Action(Of Form), ByVal ParamArray args() As String)
        Dim failure As Exception = Nothing
        Dim boxes As New Timer With {.Interval = 50}
        AddHandler boxes.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        Dim start As New Timer With {.Interval = 200}
        AddHandler start.Tick,
            Sub()
                start.Stop()
                Dim window As Form = Application.OpenForms(0)
                Try
                    act(window)
                Catch ex As Exception
                    failure = ex
                End Try
                boxes.Stop()
                If Not window.IsDisposed Then window.Close()
            End Sub
        boxes.Start()
        start.Start()
        GetType(Ajuda).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Shared Function Find(ByVal window As Form, ByVal name As String) As Control
        Return window.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Checks the problem named, then clicks "Solucionar problemas".</summary>
    Private Shared Sub Solve(ByVal window As Form, ByVal problem As String)
        If problem IsNot Nothing Then DirectCast(Find(window, problem), RadioButton).Checked = True
        DirectCast(Find(window, "Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Job1_NoArgumentOpensTheHelpWindow()
        Dim title As String = Nothing, problems As Integer
        RunMain(Sub(window)
                    title = window.Text
                    problems = Find(window, "GroupBox1").Controls.OfType(Of RadioButton).Count()
                End Sub)
        Assert.Equal("SolmeMex - Ajuda", title)
        Assert.Equal(9, problems)
    End Sub

    <Fact>
    Public Sub Job2_CheckedProblemShowsItsExplanationOnce()
        RunMain(Sub(window) Solve(window, "ajuda5"))
        Assert.Equal(1, messages.Count)
        Assert.StartsWith("Os filmes carregam sim", messages(0))
    End Sub

    <Fact>
    Public Sub Job3_NothingCheckedShowsNoMessage()
        Dim open As Boolean
        RunMain(Sub(window)
                    Solve(window, Nothing)
                    open = window.Visible
                End Sub)
        Assert.Empty(messages)
        Assert.True(open)
    End Sub

    <Fact>
    Public Sub Job4_OtherProblemPointsToTheContactPageThenHandsItToTheShell()
        Dim handOff As Exception = Nothing
        RunMain(Sub(window)
                    handOff = Record.Exception(Sub() Solve(window, "ajuda8"))
                End Sub)
        Assert.Equal({"Preencha os dados na página de contato que irá se abrir e nos informe detalhadamente seu problema."}, messages)
        ' Mono 6.8's shell execute gives up on an address: the hand-off to Process.Start ends here.
        Assert.IsType(Of ComponentModel.Win32Exception)(handOff)
        Assert.Contains("Cannot find the specified file", handOff.Message)
    End Sub

    <Fact>
    Public Sub Job5_FecharClosesTheWindow()
        Dim closed As Boolean
        RunMain(Sub(window)
                    DirectCast(Find(window, "Button2"), Button).PerformClick()
                    closed = window.IsDisposed
                End Sub)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub Job6_AtualizacoesOpensTheUpdateDialog()
        Dim title As String = Nothing, browsers As Integer
        RunMain(Sub(window)
                    title = window.Text
                    browsers = window.Controls.OfType(Of WebBrowser).Count()
                End Sub, "atualizacoes")
        Assert.Equal("Checar Atualização", title)
        Assert.Equal(1, browsers)
    End Sub

End Class
