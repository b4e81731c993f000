Public Class Form1Tests
    ''' <summary>
    ''' Shows the form before it is returned, so the tests work on a displayed window rather than
    ''' one that was only constructed.
    ''' </summary>
    Private Shared Function Opened() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        ' Searches nested containers as well, because the True argument includes child controls,
        ' and takes the first match; a name that matches nothing throws instead of returning
        ' Nothing.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Checks the buttons in the given order, so a later name in the same group unchecks an earlier
    ''' one and only the last pick per group counts.
    ''' </summary>
    Private Shared Sub Pick(ByVal form As Form, ByVal ParamArray names As String())
        For Each name As String In names
            Find(Of RadioButton)(form, name).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Clicks the generate button and then reads the output box, so the result always reflects the
    ''' controls' current state.
    ''' </summary>
    Private Shared Function Generated(ByVal form As Form) As String
        Find(Of Button)(form, "Button2").PerformClick()
        Return Find(Of TextBox)(form, "TextBox3").Text
    End Function

    <Fact>
    Public Sub StartsWithTheDefaultsChecked()
        Using form As Form1 = Opened()
            ' These five buttons produce style 48 with an OK branch, shown by the expected text
            ' below.
            For Each name As String In {"RadioButton1", "RadioButton6", "RadioButton9", "RadioButton12", "RadioButton19"}
                Assert.True(Find(Of RadioButton)(form, name).Checked, name)
            Next
            Assert.Equal("Dim dResult As DialogResult" & vbNewLine &
                         "dResult = MsgBox("""",48,"""")" & vbNewLine &
                         "If dResult = DialogResult.OK Then" & vbNewLine & "'OK Code here" & vbNewLine & "End If",
                         Generated(form))
        End Using
    End Sub

    <Fact>
    Public Sub GenerateCodeWritesTheStyleSumAndTheButtonsBranch()
        Using form As Form1 = Opened()
            Find(Of TextBox)(form, "TextBox1").Text = "T"
            Find(Of TextBox)(form, "TextBox2").Text = "Save?"
            Pick(form, "RadioButton4", "RadioButton7", "RadioButton14", "RadioButton20")
            ' TextBox2 becomes the prompt and TextBox1 the title; 4388 = 4 + 32 + 256 + 4096, the
            ' MsgBoxStyle values YesNo, Question, DefaultButton2 and SystemModal.
            Assert.Equal("Dim dResult As DialogResult" & vbNewLine &
                         "dResult = MsgBox(""Save?"",4388,""T"")" & vbNewLine &
                         "If dResult = DialogResult.Yes Then" & vbNewLine & "'YES Code Here" & vbNewLine &
                         "Else" & vbNewLine & "'NO Code Here" & vbNewLine & "Endif",
                         Generated(form))
        End Using
    End Sub

    <Fact>
    Public Sub CopyCodeCopiesTheBareCallForOkOnlyAndTheGeneratedCodeOtherwise()
        Using form As Form1 = Opened()
            Find(Of TextBox)(form, "TextBox1").Text = "T"
            Find(Of TextBox)(form, "TextBox2").Text = "Hi"
            Find(Of Button)(form, "Button3").PerformClick()
            Assert.Equal("MsgBox(""Hi"",48,""T"")", Clipboard.GetText())
            ' Changing the buttons choice away from OK-only makes Copy put the whole generated
            ' block on the clipboard, not just the call.
            Pick(form, "RadioButton16")
            Find(Of Button)(form, "Button3").PerformClick()
            Assert.Equal(Generated(form), Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub PreviewShowsTheBoxWithTheTypedTitle()
        Using form As Form1 = Opened()
            Find(Of TextBox)(form, "TextBox1").Text = "Preview title"
            Dim seen As String = Nothing
            ' The box opens modally, so PerformClick blocks; the timer keeps ticking inside that
            ' modal loop, records the title of the first other open form and closes it, which lets
            ' the click return.
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick, Sub()
                                           For Each open As Form In Application.OpenForms
                                               If open IsNot form Then
                                                   seen = open.Text
                                                   ' Stopped before closing, so a later tick cannot
                                                   ' catch another window.
                                                   timer.Stop()
                                                   open.Close()
                                                   Exit For
                                               End If
                                           Next
                                       End Sub
                timer.Start()
                Find(Of Button)(form, "Button1").PerformClick()
            End Using
            Assert.Equal("Preview title", seen)
        End Using
    End Sub

    <Fact>
    Public Sub PickingAnotherButtonReplacesTheGroupsValue()
        Using form As Form1 = Opened()
            Pick(form, "RadioButton3", "RadioButton5", "RadioButton13", "RadioButton12")
            ' Splitting into at most two parts drops the Dim line and keeps the rest; these picks
            ' replace every default, giving style 0.
            Assert.Equal("dResult = MsgBox("""",0,"""")" & vbNewLine & "If dResult = DialogResult.OK Then" & vbNewLine &
                         "'OK Code here" & vbNewLine & "End If",
                         Generated(form).Split({vbNewLine}, 2, StringSplitOptions.None)(1))
        End Using
    End Sub
End Class
