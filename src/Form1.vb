''' <summary>
''' Builds a Visual Basic MsgBox call from the user's choices, and can show it live or turn it into
''' source code. Each radio-button handler stores one MsgBoxStyle value in the field for its group,
''' and the Buttons-group handlers also store the matching If/Else skeleton in condition. Button1
''' adds the five fields into one style and shows a real message box. Button2 writes the generated
''' code into TextBox3, and Button3 copies it to the clipboard. Every handler except the Load
''' handler catches any exception and reports its message in an "Alert" box.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Each field holds the MsgBoxStyle value picked in one radio group: Icon, Modality,
    ''' Miscellaneous (alignment), Buttons, Default Buttons. The groups use separate bits, so adding
    ''' them gives the same result as Or-ing them. For example, Question (32) + SystemModal (4096) +
    ''' YesNo (4) + DefaultButton2 (256) = 4388.
    ''' </summary>
    Dim iconStyle, modalityStyle, miscellaneousStyle, buttonsStyle, defaultButtonStyle As Integer
    ''' <summary>
    ''' Holds the If/Else template for the chosen button set, which is appended verbatim after the
    ''' generated MsgBox line. It is set only by the Buttons-group handlers, so it always matches
    ''' buttonsStyle.
    ''' </summary>
    Dim condition As String
    Dim dResult As DialogResult
    ''' <summary>
    ''' Checking one button per group raises its CheckedChanged handler. That is what gives the five
    ''' style fields and condition their starting values. The defaults add up to style 48 (Exclamation, with
    ''' every other group zero).
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = True
        RadioButton6.Checked = True
        RadioButton9.Checked = True
        RadioButton12.Checked = True
        RadioButton19.Checked = True
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            iconStyle = MsgBoxStyle.Exclamation
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            iconStyle = MsgBoxStyle.Information
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Try
            iconStyle = MsgBoxStyle.Critical
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Try
            iconStyle = MsgBoxStyle.Question
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Try
            ' Zero sets no icon bit, so this choice contributes nothing to the sum and the box
            ' shows no icon.
            iconStyle = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Try
            ' ApplicationModal is 0, so choosing it adds nothing; only SystemModal (4096) changes
            ' the sum.
            modalityStyle = MsgBoxStyle.ApplicationModal
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        Try
            modalityStyle = MsgBoxStyle.SystemModal
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        Try
            ' Zero adds no alignment or reading-order flag, leaving the text at its default
            ' layout.
            miscellaneousStyle = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        Try
            ' MsgBoxRight is 524288, a bit that no other group uses.
            miscellaneousStyle = MsgBoxStyle.MsgBoxRight
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        Try
            ' MsgBoxRtlReading is 1048576, the bit just above MsgBoxRight, so this choice and
            ' MsgBoxRight can never collide.
            miscellaneousStyle = MsgBoxStyle.MsgBoxRtlReading
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        Try
            ' OkOnly is 0, so with this choice the sum carries only the other groups' bits.
            buttonsStyle = MsgBoxStyle.OkOnly
            ' A single button has only one outcome, so the template has no Else branch.
            condition = "If dResult = DialogResult.OK Then" & vbNewLine & _
"'OK Code here" & vbNewLine & _
"End If"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        Try
            buttonsStyle = MsgBoxStyle.OkCancel
            ' Any result other than OK, which means Cancel here, falls into the Else branch.
            condition = "If dResult = DialogResult.OK Then" & vbNewLine & _
"'OK Code here" & vbNewLine & _
"Else" & vbNewLine & _
"'CANCEL Code Here" & vbNewLine & _
"Endif"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        Try
            buttonsStyle = MsgBoxStyle.YesNo
            condition = "If dResult = DialogResult.Yes Then" & vbNewLine & _
"'YES Code Here" & vbNewLine & _
"Else" & vbNewLine & _
"'NO Code Here" & vbNewLine & _
"Endif"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        Try
            buttonsStyle = MsgBoxStyle.YesNoCancel
            ' Three outcomes need an ElseIf; Cancel is the one left for the final Else.
            condition = "If dResult = DialogResult.Yes Then" & vbNewLine & _
"'YES Code Here" & vbNewLine & _
"ElseIf dResult = DialogResult.No Then" & vbNewLine & _
"'NO Code Here" & vbNewLine & _
"Else" & vbNewLine & _
"'CANCEL Code Here" & vbNewLine & _
"Endif"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        Try
            buttonsStyle = MsgBoxStyle.AbortRetryIgnore
            ' Abort and Retry are tested explicitly, so Ignore is whatever reaches Else.
            condition = "If dResult = DialogResult.Abort Then" & vbNewLine & _
"'ABORT Code Here" & vbNewLine & _
"ElseIf dResult = DialogResult.Retry Then" & vbNewLine & _
"'RETRY Code Here" & vbNewLine & _
"Else" & vbNewLine & _
"'IGNORE Code Here" & vbNewLine & _
"Endif"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        Try
            buttonsStyle = MsgBoxStyle.RetryCancel
            condition = "If dResult = DialogResult.Retry Then" & vbNewLine & _
"'RETRY Code Here" & vbNewLine & _
"Else" & vbNewLine & _
"'CANCEL Code Here" & vbNewLine & _
"Endif"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        Try
            ' The template treats OK as the only tested result and sends every other result to the
            ' Help branch.
            buttonsStyle = MsgBoxStyle.MsgBoxHelp
            condition = "If dResult = DialogResult.OK Then" & vbNewLine & _
"'OK Code Here" & vbNewLine & _
"Else" & vbNewLine & _
"'Help Code Here" & vbNewLine & _
"Endif"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        Try
            ' DefaultButton1 is 0; DefaultButton2 is 256 and DefaultButton3 is 512, so the default
            ' button only moves when a non-first option is picked.
            defaultButtonStyle = MsgBoxStyle.DefaultButton1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        Try
            defaultButtonStyle = MsgBoxStyle.DefaultButton2
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        Try
            defaultButtonStyle = MsgBoxStyle.DefaultButton3
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The prompt comes from TextBox2 and the title from TextBox1. The returned result is
            ' discarded because this only previews the box. With the defaults the style is 48 + 0
            ' + 0 + 0 + 0 = 48: an Exclamation icon with only an OK button.
            MsgBox(TextBox2.Text, iconStyle + modalityStyle + miscellaneousStyle + buttonsStyle + defaultButtonStyle, TextBox1.Text)
        Catch ex As Exception
            ' Any error raised while showing the preview, for example from an invalid style
            ' combination, is reported here instead of ending the program.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Each quote is doubled so that the text stays valid inside a generated string
            ' literal: He said "hi" becomes "He said ""hi""". Because + binds tighter than &, the
            ' five fields are summed before being concatenated, so the style is written as one
            ' number such as 4388 and not as enum names.
            TextBox3.Text = "Dim dResult As DialogResult" & vbNewLine & _
"dResult = MsgBox(""" & TextBox2.Text.Replace("""", """""") & """," & iconStyle + modalityStyle + miscellaneousStyle + buttonsStyle + defaultButtonStyle & ",""" & TextBox1.Text.Replace("""", """""") & """)" & vbNewLine & _
condition
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' With OkOnly there is nothing to branch on, so the clipboard gets a bare MsgBox
            ' statement with no dResult or condition. Button2 writes the full form even in this
            ' case.
            If RadioButton12.Checked = True Then
                ' This text is built in the same way as in Button2, minus the declaration and the
                ' template. Any exception from the clipboard call is shown by the Catch below.
                Clipboard.SetDataObject("MsgBox(""" & TextBox2.Text.Replace("""", """""") & """," & iconStyle + modalityStyle + miscellaneousStyle + buttonsStyle + defaultButtonStyle & ",""" & TextBox1.Text.Replace("""", """""") & """)")
            Else
                ' This is rebuilt from the current selections and not read from TextBox3, so it is
                ' correct even if Button2 was never clicked or TextBox3 was edited by hand.
                Clipboard.SetDataObject("Dim dResult As DialogResult" & vbNewLine & _
    "dResult = MsgBox(""" & TextBox2.Text.Replace("""", """""") & """," & iconStyle + modalityStyle + miscellaneousStyle + buttonsStyle + defaultButtonStyle & ",""" & TextBox1.Text.Replace("""", """""") & """)" & vbNewLine & _
    condition)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Alert")
        End Try
    End Sub
End Class
