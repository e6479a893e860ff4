''' <summary>
''' Builds the text of a USERCOMMAND/ASM block, with one macro per combination of checked source
''' types across up to five named parameters, and shows it in txtOutput. Button1_Click nests five
''' loops over the indices 0 to 6. For each combination, SourceLetter builds the macro name suffix,
''' MacroPar builds its argument list and CreateMove builds its body. bStringOut carries state
''' across the five CreateMove calls for one macro, so they must run in parameter order 1 to 5.
''' Button2 copies the result to the clipboard.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Reset by CreateMove for parameter 1, set by any parameter using index 5, and read for
    ''' parameter 5 to pick the call suffix.
    ''' </summary>
    Private bStringOut As Boolean

    ''' <summary>
    ''' Maps a check-list index from 0 to 6 to one letter; any other value gives an empty string.
    ''' </summary>
    Private Function SourceLetter(No As Byte) As String
        Dim TheStr As String = ""
        If No = 0 Then TheStr = "T"
        If No = 1 Then TheStr = "B"
        If No = 2 Then TheStr = "W"
        If No = 3 Then TheStr = "N"
        If No = 4 Then TheStr = "C"
        If No = 5 Then TheStr = "S"
        If No = 6 Then TheStr = "L"
        Return TheStr
    End Function

    ''' <summary>
    ''' Any combo text other than the three listed gives an empty string, which leaves the MOVE
    ''' mnemonic without a destination letter.
    ''' </summary>
    Private Function DestLetter(Str As String) As String
        Dim TheStr As String = ""
        If Str = "Byte" Then TheStr = "B"
        If Str = "Word" Then TheStr = "W"
        If Str = "Long" Then TheStr = "N"
        Return TheStr
    End Function

    ''' <summary>
    ''' Returns the MOVE lines for one parameter; the call for parameter 5 also appends the closing
    ''' call, EndM and a separator.
    ''' </summary>
    Private Function CreateMove(txtNameP As String, P As Byte, cmbP As String, bLine As Byte) As String
        If bLine = 1 Then
            bStringOut = False
        End If
        Dim LineStr As String = ""
        If txtNameP <> "" Then
            ' Index 0 takes two macro arguments, r…m and b…m, which matches what MacroPar emits
            ' for index 0.
            If P = 0 Then
                LineStr = "    MOVE" & "?" & "T" & DestLetter(cmbP) & " r" & txtNameP & "m, b" & txtNameP & "m, _" & txtNameP & vbCrLf
            ElseIf P = 5 Then
                bStringOut = True
                LineStr = LineStr & "    Local TheString, OverStr" & vbCrLf
                LineStr = LineStr & "    GOTO OverStr " & vbCrLf
                LineStr = LineStr & "TheString" & vbCrLf
                LineStr = LineStr & "    data " & txtNameP & "m, 0" & vbCrLf
                LineStr = LineStr & "OverStr" & vbCrLf
                LineStr = LineStr & "    MOVE" & "?" & "C" & DestLetter(cmbP) & " TheString, _" & txtNameP & vbCrLf
            Else
                ' Index 6 also uses the C letter, but it moves the macro argument itself instead
                ' of a data label.
                If P = 6 Then
                    LineStr = "    MOVE" & "?" & "C" & DestLetter(cmbP) & " " & txtNameP & "m, _" & txtNameP & vbCrLf
                Else
                    LineStr = "    MOVE" & "?" & SourceLetter(P) & DestLetter(cmbP) & " " & txtNameP & "m, _" & txtNameP & vbCrLf
                End If
            End If
        End If
        ' The macro is closed even when parameter 5 has no name, because Button1_Click always
        ' makes the call with bLine 5.
        If bLine = 5 Then
            If Not bStringOut Then
                LineStr = LineStr & "    L" & "?CALL " & "_L" & txtUserCommand.Text & vbCrLf
            Else
                LineStr = LineStr & "    L" & "?CALL " & "_L" & txtUserCommand.Text & "_StringOut" & vbCrLf
            End If
            LineStr = LineStr & "    EndM" & vbCrLf
            LineStr = LineStr & ";~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~" & vbCrLf & vbCrLf
        End If
        Return LineStr
    End Function

    ''' <summary>
    ''' Prefixes a comma for every parameter except the first; an empty name contributes nothing.
    ''' </summary>
    Private Function MacroPar(txtNameP As String, P As Byte, bLine As Byte) As String
        Dim LineStr As String
        If txtNameP <> "" Then
            If bLine = 1 Then LineStr = "" Else LineStr = ", "
            If P = 0 Then
                LineStr = LineStr & "r" & txtNameP & "m, b" & txtNameP & "m"
            Else
                LineStr = LineStr & txtNameP & "m"
            End If
        Else
            LineStr = ""
        End If
        Return LineStr
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        txtUserCommand.Text = UCase(txtUserCommand.Text)
        Dim TheText As String = "USERCOMMAND " & """" & txtUserCommand.Text & """" & vbCrLf
        TheText = TheText & "ASM" & vbCrLf
        For P As Byte = 0 To 6
            ' An empty name makes this test true for index 0, and the check after the inner loop
            ' then leaves.
            If chkLstInputP5.GetItemCheckState(P) = CheckState.Checked Or txtNameP5.Text = "" Then
                For Q As Byte = 0 To 6
                    If chkLstInputP4.GetItemCheckState(Q) = CheckState.Checked Or txtNameP4.Text = "" Then
                        For R As Byte = 0 To 6
                            If chkLstInputP3.GetItemCheckState(R) = CheckState.Checked Or txtNameP3.Text = "" Then
                                For S As Byte = 0 To 6
                                    If chkLstInputP2.GetItemCheckState(S) = CheckState.Checked Or txtNameP2.Text = "" Then
                                        For T As Byte = 0 To 6
                                            Dim TheLine As String = ""
                                            ' Only a checked first-parameter type produces a
                                            ' macro, so an empty check list yields just the
                                            ' USERCOMMAND/ASM/ENDASM frame.
                                            If chkLstInputP1.GetItemCheckState(T) = CheckState.Checked Then
                                                TheLine = TheLine & SourceLetter(T)
                                                If Not txtNameP2.Text = "" Then TheLine = TheLine & SourceLetter(S)
                                                If Not txtNameP3.Text = "" Then TheLine = TheLine & SourceLetter(R)
                                                If Not txtNameP4.Text = "" Then TheLine = TheLine & SourceLetter(Q)
                                                If Not txtNameP5.Text = "" Then TheLine = TheLine & SourceLetter(P)
                                                ' Example: command FOO, P1 named A with index 1
                                                ' checked, P2 named B with index 3: "FOO?BN Macro
                                                ' Am, Bm".
                                                If TheLine.Length > 0 Then
                                                    TheLine = txtUserCommand.Text & "?" & TheLine & " Macro "
                                                    TheLine = TheLine & MacroPar(txtNameP1.Text, T, 1)
                                                    TheLine = TheLine & MacroPar(txtNameP2.Text, S, 2)
                                                    TheLine = TheLine & MacroPar(txtNameP3.Text, R, 3)
                                                    TheLine = TheLine & MacroPar(txtNameP4.Text, Q, 4)
                                                    TheLine = TheLine & MacroPar(txtNameP5.Text, P, 5)
                                                    If TheLine.Length > 0 Then
                                                        TheLine = TheLine & vbCrLf
                                                        TheLine = TheLine & CreateMove(txtNameP1.Text, T, cmbP1.Text, 1)
                                                        TheLine = TheLine & CreateMove(txtNameP2.Text, S, cmbP2.Text, 2)
                                                        TheLine = TheLine & CreateMove(txtNameP3.Text, R, cmbP3.Text, 3)
                                                        TheLine = TheLine & CreateMove(txtNameP4.Text, Q, cmbP4.Text, 4)
                                                        TheLine = TheLine & CreateMove(txtNameP5.Text, P, cmbP5.Text, 5)
                                                        TheText = TheText & TheLine
                                                    End If
                                                End If
                                            End If
                                        Next
                                    End If
                                    ' Jumps out of every loop, so any parameter after the first
                                    ' empty name is only tried with index 0.
                                    If txtNameP2.Text = "" Then GoTo LoopsDone
                                Next
                            End If
                            If txtNameP3.Text = "" Then GoTo LoopsDone
                        Next
                    End If
                    If txtNameP4.Text = "" Then GoTo LoopsDone
                Next
            End If
            ' The outermost loop is left with Exit For, which lands on the same label.
            If txtNameP5.Text = "" Then Exit For
        Next
LoopsDone:
        ' The ENDASM terminator is always appended, even when no macro was produced.
        txtOutput.Text = TheText & "ENDASM"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' An empty output is not sent to the clipboard.
        If txtOutput.Text <> "" Then Clipboard.SetText(txtOutput.Text)
    End Sub
End Class
