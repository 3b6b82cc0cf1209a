''' <summary>
''' Tests Form1's private handlers and helpers through reflection, setting its controls by name and
''' reading the results back. Combine fills three text boxes, runs the first button's handler and
''' returns the fourth box. WithDialogs lets a test inspect and close the modal dialogs an action
''' opens. Each test creates and disposes its own Form1, and the stored-key test uses its own
''' temporary folder.
''' </summary>
Public Class Form1Tests

    Private Shared Function Run(form As Form1, name As String, ParamArray args() As Object) As Object
        Try
            ' The NonPublic and Instance flags let GetMethod find the form's non-public instance
            ' handlers and helpers by name.
            Return GetType(Form1).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, args)
        Catch ex As TargetInvocationException
            ' Rethrows the exception raised inside the invoked method, so tests see it rather than
            ' the reflection wrapper.
            Throw ex.InnerException
        End Try
    End Function

    Private Shared Function Combine(first As String, second As String, third As String) As String
        Using form As New Form1()
            form.Controls("TextBox1").Text = first
            form.Controls("TextBox2").Text = second
            form.Controls("TextBox3").Text = third
            Run(form, "Button1_Click", form, EventArgs.Empty)
            Return form.Controls("TextBox4").Text
        End Using
    End Function

    ' Runs action while every dialog it opens is handed to answer, which must close it.
    Private Shared Sub WithDialogs(action As Action, answer As Action(Of Form))
        Dim seen As New List(Of Form)
        Dim handler As EventHandler =
            Sub(sender, e)
                ' ToArray takes a snapshot because answer closes dialogs, which changes OpenForms
                ' during the loop.
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    ' Idle fires many times while one dialog waits, so seen makes sure each form
                    ' is answered once.
                    If Not seen.Contains(dialog) Then
                        seen.Add(dialog)
                        answer(dialog)
                    End If
                Next
            End Sub
        ' Idle is raised inside the modal dialog's message loop, which lets the handler reach
        ' dialogs before action returns.
        AddHandler Application.Idle, handler
        Try
            action()
        Finally
            ' Finally removes the handler even when action throws, so it cannot answer dialogs in
            ' later tests.
            RemoveHandler Application.Idle, handler
        End Try
    End Sub

    <Fact>
    Public Sub CombinesThreeListsInOrder()
        ' The first list varies slowest: A with 1 and 2, then B with 1 and 2, and every line ends
        ' in vbCrLf.
        Assert.Equal("A x 1" & vbCrLf & "A x 2" & vbCrLf & "B x 1" & vbCrLf & "B x 2" & vbCrLf,
                     Combine("A" & vbCrLf & "B", "x", "1" & vbCrLf & "2"))
    End Sub

    ''' <summary>
    ''' An empty third box gives two-part lines, and blank middle lines are skipped. A blank
    ''' third-list line gives a line without the third part, and trailing blanks give only one such
    ''' line.
    ''' </summary>
    <Theory>
    <InlineData("A", "x" & vbCrLf & vbCrLf & "y", "", "A x" & vbCrLf & "A y" & vbCrLf)>
    <InlineData("A", "x" & vbCrLf & vbCrLf & "y", "1", "A x 1" & vbCrLf & "A y 1" & vbCrLf)>
    <InlineData("A", "x", "1" & vbCrLf & vbCrLf & "2", "A x 1" & vbCrLf & "A x" & vbCrLf & "A x 2" & vbCrLf)>
    <InlineData("A", "x", "1" & vbCrLf & vbCrLf & vbCrLf, "A x 1" & vbCrLf & "A x" & vbCrLf)>
    Public Sub CombineBranches(first As String, second As String, third As String, expected As String)
        Assert.Equal(expected, Combine(first, second, third))
    End Sub

    <Fact>
    Public Sub AddShowsTheChosenGenresBlock()
        Using form As New Form1()
            ' Setting blnNincho makes Button2 open Form2, which the free-mode test below
            ' contrasts.
            form.blnNincho = True
            Dim shown As New List(Of String)
            Dim combo As ComboBox = form.Controls("ComboBox1")
            For Each index As Integer In {0, 1}
                combo.SelectedIndex = index
                WithDialogs(Sub() Run(form, "Button2_Click", form, EventArgs.Empty),
                            Sub(dialog)
                                shown.Add(dialog.GetType().Name & ":" & dialog.Controls("TextBox1").Text)
                                dialog.Close()
                            End Sub)
            Next
            Assert.Equal(2, shown.Count)
            ' Index 0 shows a block that starts with 学校 and ends with 初心者. Index 1 shows one that
            ' starts with おみやげ and does not contain 学校.
            Assert.StartsWith("Form2:学校" & vbCrLf & "スクール" & vbCrLf, shown(0))
            Assert.EndsWith("初心者" & vbCrLf, shown(0))
            Assert.StartsWith("Form2:おみやげ" & vbCrLf, shown(1))
            Assert.DoesNotContain("学校", shown(1))
        End Using
    End Sub

    <Fact>
    Public Sub AddInFreeModeNeverOpensForm2()
        Using form As New Form1()
            CType(form.Controls("ComboBox1"), ComboBox).SelectedIndex = 0
            Dim shown As New List(Of Form)
            WithDialogs(Sub() Run(form, "Button2_Click", form, EventArgs.Empty),
                        Sub(dialog)
                            shown.Add(dialog)
                            ' Setting DialogResult on a modal form closes it with a Yes answer.
                            dialog.DialogResult = DialogResult.Yes
                        End Sub)
            ' With blnNincho left unset, only one dialog appears, and it is not a Form2.
            Assert.Single(shown)
            Assert.IsNotType(Of Form2)(shown(0))
        End Using
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("bzaz")>
    <InlineData("aa")>
    <InlineData("szs")>
    Public Sub GetAidRejects(key As String)
        Using form As New Form1()
            ' getAid must return 0 for each of these keys.
            Assert.Equal(0, Run(form, "getAid", key))
        End Using
    End Sub

    <Fact>
    Public Sub StoredKeyThatFailsIsRefusedWithoutPrompt()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        ' "bzaz" is one of the keys that getAid rejects, saved as the ninsyo file.
        File.WriteAllText(Path.Combine(folder, "ninsyo"), "bzaz")
        Using form As New Form1()
            form.strBasePath = folder & Path.DirectorySeparatorChar
            Dim prompts As Integer = 0
            Dim result As Object = Nothing
            WithDialogs(Sub() result = Run(form, "fuc_ninsyo"),
                        Sub(dialog)
                            prompts += 1
                            dialog.Close()
                        End Sub)
            Assert.Equal(False, result)
            ' A stored key that fails makes fuc_ninsyo return False without any prompt and leaves
            ' blnNincho unset.
            Assert.Equal(0, prompts)
            Assert.False(form.blnNincho)
        End Using
        Directory.Delete(folder, True)
    End Sub
End Class
