<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives MARUTA3 as a user does: Sub Main on a real data file in a temporary folder, then Form3's
''' own controls, with MsgBoxAnswers answering its message boxes.
''' </summary>
Public Class Form3Tests
    Implements IDisposable

    ' Each field's control, the D index it holds, and a value that passes every check. A list
    ' holds the species code, which selects index code - 1.
    Private Shared ReadOnly Typed As (Name As String, Index As Integer, Value As Double)() = {
        ("CheckedListBox1", 100, 3), ("TextBox301", 101, 2.5), ("TextBox302", 102, 0.12),
        ("CheckedListBox2", 103, 1), ("TextBox303", 104, 2), ("TextBox304", 105, 0.5),
        ("TextBox305", 106, 0.15), ("CheckedListBox3", 107, 6), ("TextBox306", 108, 2),
        ("TextBox307", 109, 0.12), ("TextBox308", 110, 3), ("TextBox309", 111, 0.5),
        ("TextBox310", 112, 1.8), ("TextBox311", 113, 1.8), ("TextBox312", 114, 30),
        ("TextBox313", 115, 0), ("TextBox314", 116, 0), ("TextBox315", 117, 20),
        ("TextBox316", 118, 20), ("TextBox1", 119, 0), ("TextBox2", 120, 1),
        ("TextBox3", 121, 0.6), ("TextBox4", 122, 0)}

    Private ReadOnly dataFile As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Array.Clear(D, 0, D.Length)
        FFORM2 = Nothing
        FFORM3 = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FileClose()
        File.Delete(dataFile)
    End Sub

    ''' <summary>Writes dataFile with the Typed values, D(1) = unit and D(229) = 7.</summary>
    Private Sub WriteData(unit As Double, Optional change As Action(Of Double()) = Nothing)
        Dim values(229) As Double
        values(1) = unit
        values(229) = 7
        For Each t In Typed
            values(t.Index) = t.Value
        Next
        change?.Invoke(values)
        ' D(I) lies in record I + 3, and records are 128 bytes from record 1.
        Dim bytes((229 + 3) * 128 - 1) As Byte
        For I = 0 To 229
            BitConverter.GetBytes(values(I)).CopyTo(bytes, (I + 2) * 128)
        Next
        File.WriteAllBytes(dataFile, bytes)
    End Sub

    Private Function Record(index As Integer) As Double
        Return BitConverter.ToDouble(File.ReadAllBytes(dataFile), (index + 2) * 128)
    End Function

    Private Shared Function Field(form As Form3, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    Private Shared Function TextBoxes(form As Form3) As IEnumerable(Of TextBox)
        Return Typed.Select(Function(t) Field(form, t.Name)).OfType(Of TextBox)()
    End Function

    ''' <summary>
    ''' Runs Sub Main on the data file; once Form3 is up, act works it, and then Form3 is closed if
    ''' it is still open. Returns the form.
    ''' </summary>
    Private Function Run(act As Action(Of Form3)) As Form3
        Dim form As Form3 = Nothing
        Dim failure As ExceptionDispatchInfo = Nothing
        ' An exception in Form3's own handlers reaches ThreadException, and fails the test too.
        Dim failed As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = If(failure, ExceptionDispatchInfo.Capture(e.Exception))
        AddHandler Application.ThreadException, failed
        Using timer As New Timer With {.Interval = 10}
            AddHandler timer.Tick,
                Sub()
                    form = Application.OpenForms.OfType(Of Form3)().FirstOrDefault()
                    If form Is Nothing Then Return
                    timer.Stop()
                    Try
                        act(form)
                    Catch ex As Exception
                        failure = ExceptionDispatchInfo.Capture(ex)
                    End Try
                    If Not form.IsDisposed Then form.Close()
                End Sub
            timer.Start()
            Main({dataFile})
        End Using
        RemoveHandler Application.ThreadException, failed
        failure?.Throw()
        Return form
    End Function

    ''' <summary>Runs act on a file in tf units, and checks that the file is kept byte for byte.</summary>
    Private Sub RunKeepingTheFile(act As Action(Of Form3))
        WriteData(1)
        Dim before = File.ReadAllBytes(dataFile)
        Run(act)
        Assert.Equal(before, File.ReadAllBytes(dataFile))
    End Sub

    ''' <summary>Clicks OK with the answers given and returns the messages shown.</summary>
    Private Shared Function ClickOk(form As Form3, ParamArray answers() As String) As List(Of String)
        Using box As New MsgBoxAnswers(answers)
            form.Button301.PerformClick()
            Return box.Texts
        End Using
    End Function

    Private Shared Sub AssertCaptions(form As Form3, unit As String)
        For Each caption In {form.Label311, form.Label312, form.Label314, form.Label4, form.Label317, form.Label6}
            Assert.Contains("(" & unit & "/m", caption.Text)
        Next
    End Sub

    <Fact>
    Public Sub Start_OpensTheNamedFileInItsUnits_OrBlankWhenItIsMissingOrEmpty()
        WriteData(2)
        Run(Sub(form)
                AssertCaptions(form, "kN")
                Assert.Equal("3.000", form.TextBox308.Text)
            End Sub)

        Dim blank As Action(Of Form3) = Sub(form) Assert.All(TextBoxes(form), Sub(box) Assert.Equal("", box.Text))
        File.Delete(dataFile)
        Run(blank)

        ' That run left the file behind with no records: it opens blank too.
        Assert.Equal(0, New FileInfo(dataFile).Length)
        Run(blank)
    End Sub

    <Fact>
    Public Sub Open_ShowsFormattedValuesSpeciesAndTfCaptions()
        WriteData(1, Sub(values) values(101) = 1234.5)
        Run(Sub(form)
                Assert.Equal("1,234.500", form.TextBox301.Text)
                Assert.Equal("0.120", form.TextBox302.Text)
                Assert.Equal({2, 0, 5}, {form.CheckedListBox1.SelectedIndex, form.CheckedListBox2.SelectedIndex, form.CheckedListBox3.SelectedIndex})
                AssertCaptions(form, "tf")
            End Sub)
    End Sub

    ''' <summary>
    ''' Starts on a new file (the blank branch, which used to leave the file open for OK), types
    ''' every field, and saves; a new start shows the values again.
    ''' </summary>
    <Fact>
    Public Sub OkOnValidInput_SavesClosesAndShowsTheValuesAgain()
        Dim saved = Run(Sub(form)
                            For Each t In Typed
                                Dim c = Field(form, t.Name)
                                If TypeOf c Is ListBox Then CType(c, ListBox).SelectedIndex = CInt(t.Value) - 1 Else c.Text = t.Value.ToString()
                            Next
                            Assert.Equal({"入力終了ＯＫ"}, ClickOk(form, "Yes"))
                        End Sub)

        Assert.True(saved.IsDisposed)
        Assert.Equal("OLD", FFORM3)
        For Each t In Typed
            Assert.Equal(t.Value, Record(t.Index))
        Next
        Run(Sub(form) Assert.Equal("2.500", form.TextBox301.Text))
    End Sub

    <Theory>
    <InlineData("CheckedListBox1", "", "控木使用材データの選択が未入力です")>
    <InlineData("TextBox301", "0", "控木控長が0m以下は計算できません")>
    <InlineData("TextBox315", "30.5", "背面土と壁体丸太面との摩擦角が内部摩擦角以上です、変更します！")>
    Public Sub OkOnACheckedMistake_SpeaksFocusesTheFieldAndWritesNothing(name As String, text As String, message As String)
        RunKeepingTheFile(Sub(form)
                              Dim c = Field(form, name)
                              If TypeOf c Is ListBox Then CType(c, ListBox).ClearSelected() Else c.Text = text
                              Assert.Equal({message}, ClickOk(form))
                              Assert.Same(c, form.ActiveControl)
                              Assert.True(form.Visible)
                          End Sub)
    End Sub

    ''' <summary>
    ''' An empty field is reported instead of ending the program, and the file is closed again, so
    ''' OK saves once the field is filled.
    ''' </summary>
    <Fact>
    Public Sub OkOnAnEmptyField_SpeaksThenSavesOnceItIsFilled()
        WriteData(1)
        Run(Sub(form)
                form.TextBox303.Text = ""
                Assert.Equal({"未入力または数値でないデータがあります"}, ClickOk(form))
                Assert.True(form.Visible)
                form.TextBox303.Text = "4"
                Assert.Equal({"入力終了ＯＫ"}, ClickOk(form, "Yes"))
            End Sub)
        Assert.Equal(4.0, Record(104))
    End Sub

    <Fact>
    Public Sub OkThenNo_ClearsTheFieldsAndKeepsTheFile()
        RunKeepingTheFile(Sub(form)
                              form.TextBox301.Text = "3"
                              Assert.Equal({"入力終了ＯＫ"}, ClickOk(form, "No"))
                              Assert.All(TextBoxes(form), Sub(box) Assert.Equal("", box.Text))
                              Assert.True(form.Visible)
                          End Sub)
    End Sub

    <Fact>
    Public Sub Cancel_YesClearsAndStays_NoClosesWithoutWriting()
        RunKeepingTheFile(Sub(form)
                              Using box As New MsgBoxAnswers("Yes", "No")
                                  form.Button302.PerformClick()
                                  Assert.All(TextBoxes(form), Sub(b) Assert.Equal("", b.Text))
                                  Assert.True(form.Visible)
                                  form.Button302.PerformClick()
                                  Assert.Equal({"データ再入力", "データ再入力"}, box.Texts)
                              End Using
                              Assert.True(form.IsDisposed)
                          End Sub)
    End Sub

    <Fact>
    Public Sub Enter_MovesFocusDownTheFieldsAndWrapsFromQa()
        WriteData(1)
        Dim visited As New List(Of String)
        Run(Sub(form)
                ' Enter reaches the focused control's KeyPress event, which Form3 handles.
                Dim press = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
                form.CheckedListBox1.Focus()
                For I = 1 To 23
                    press.Invoke(form.ActiveControl, {New KeyPressEventArgs(ChrW(Keys.Enter))})
                    visited.Add(form.ActiveControl.Name)
                Next
            End Sub)
        Assert.Equal({"TextBox301", "TextBox302", "CheckedListBox2", "TextBox303", "TextBox304", "TextBox305",
                      "CheckedListBox3", "TextBox306", "TextBox307", "TextBox308", "TextBox309", "TextBox310",
                      "TextBox311", "TextBox312", "TextBox313", "TextBox314", "TextBox1", "TextBox315",
                      "TextBox2", "TextBox3", "TextBox4", "TextBox316", "CheckedListBox1"}, visited)
    End Sub

    ''' <summary>
    ''' γ1 past 10 is queried only in tf units and past 100 only in kN units; No lets it through to
    ''' 入力終了ＯＫ (answered No too).
    ''' </summary>
    <Theory>
    <InlineData(1, "50", "壁体土の単重が10tf/m3以上です？変更しますか！")>
    <InlineData(2, "50", Nothing)>
    <InlineData(2, "150", "壁体土の単重が100kN/m3以上です？変更しますか！")>
    Public Sub UnitLimits_AreQueriedOnlyInTheirOwnUnits(unit As Integer, weight As String, query As String)
        WriteData(unit)
        Run(Sub(form)
                form.TextBox310.Text = weight
                Assert.Equal({query, "入力終了ＯＫ"}.Where(Function(m) m IsNot Nothing), ClickOk(form, "No", "No"))
            End Sub)
    End Sub

    <Fact>
    Public Sub QueryAnsweredYes_StopsOnTheFieldAndWritesNothing()
        RunKeepingTheFile(Sub(form)
                              form.TextBox301.Text = "12"
                              Assert.Equal({"控木控長が10m以上です？変更しますか！", "変更する"}, ClickOk(form, "Yes"))
                              Assert.Same(form.TextBox301, form.ActiveControl)
                          End Sub)
    End Sub
End Class
