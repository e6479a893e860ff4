' Drives the real Form1 as the program shows it: controls found by name, buttons clicked.
Public Class Form1Tests
    ''' <summary>
    ''' Expected opening of every output; the command typed as "foo" comes out in upper case, as the
    ''' first test also checks on the text box.
    ''' </summary>
    Private Const Header As String = "USERCOMMAND ""FOO""" & vbCrLf & "ASM" & vbCrLf

    ' Each parameter is "name:size:checked item indexes", e.g. "A:Byte:1,4".
    Private Shared Function Generate(ParamArray Pars() As String) As Form1
        ' Generate returns the form still open, so the caller owns it and must dispose it, as
        ' Output does with Using.
        Dim F As New Form1
        F.Show()
        F.Controls("txtUserCommand").Text = "foo"
        For I As Integer = 0 To Pars.Length - 1
            Dim Part() As String = Pars(I).Split(":"c)
            ' Parameter slots are numbered from 1, so the I-th argument fills the controls ending
            ' in I + 1.
            F.Controls("txtNameP" & (I + 1)).Text = Part(0)
            F.Controls("cmbP" & (I + 1)).Text = Part(1)
            ' An empty index list such as "A:Byte:" splits into one empty item, which is skipped,
            ' leaving every box unchecked.
            For Each Item As String In Part(2).Split(","c)
                If Item <> "" Then CType(F.Controls("chkLstInputP" & (I + 1)), CheckedListBox).SetItemChecked(CInt(Item), True)
            Next
        Next
        CType(F.Controls("Button1"), Button).PerformClick()
        Return F
    End Function

    Private Shared Function Output(ParamArray Pars() As String) As String
        Using F As Form1 = Generate(Pars)
            Return F.Controls("txtOutput").Text
        End Using
    End Function

    Private Shared Function Macro(Lines As String) As String
        ' Each macro body is closed with EndM, a separator line and a blank line, so expected
        ' outputs are Header, then the macros, then ENDASM.
        Return Lines & vbCrLf & "    EndM" & vbCrLf & ";~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~" & vbCrLf & vbCrLf
    End Function

    <Fact>
    Public Sub GenerateWritesTheCommentsExample()
        Using F As Form1 = Generate("A:Byte:1", "B:Byte:4")
            ' Item 1 of A gives letter B and item 4 of B gives letter C; the macro name joins
            ' these letters in parameter order.
            Assert.Equal(Header & Macro("FOO?BC Macro Am, Bm" & vbCrLf & "    MOVE?BB Am, _A" & vbCrLf &
                "    MOVE?CB Bm, _B" & vbCrLf & "    L?CALL _LFOO") & "ENDASM", F.Controls("txtOutput").Text)
            Assert.Equal("FOO", F.Controls("txtUserCommand").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsTheOutputOnTheClipboardAndSkipsAnEmptyOne()
        Using F As Form1 = Generate("A:Byte:1")
            CType(F.Controls("Button2"), Button).PerformClick()
            Assert.Equal(F.Controls("txtOutput").Text, Clipboard.GetText())
            ' A known clipboard value makes it visible that clicking copy with an empty output
            ' leaves the clipboard untouched.
            Clipboard.SetText("before")
            F.Controls("txtOutput").Text = ""
            CType(F.Controls("Button2"), Button).PerformClick()
            Assert.Equal("before", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramStartsWithForm1()
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
    End Sub

    <Fact>
    Public Sub BitStringAndLabelSourcesWriteTheirOwnMoves()
        ' Items 0, 5 and 6 replace the usual MOVE line with their own; item 5 also adds a data
        ' block and the _StringOut call suffix.
        Assert.Equal(Header & Macro("FOO?T Macro rAm, bAm" & vbCrLf & "    MOVE?TB rAm, bAm, _A" & vbCrLf &
            "    L?CALL _LFOO") & "ENDASM", Output("A:Byte:0"))
        Assert.Equal(Header & Macro("FOO?S Macro Am" & vbCrLf & "    Local TheString, OverStr" & vbCrLf &
            "    GOTO OverStr " & vbCrLf & "TheString" & vbCrLf & "    data Am, 0" & vbCrLf & "OverStr" & vbCrLf &
            "    MOVE?CW TheString, _A" & vbCrLf & "    L?CALL _LFOO_StringOut") & "ENDASM", Output("A:Word:5"))
        Assert.Equal(Header & Macro("FOO?L Macro Am" & vbCrLf & "    MOVE?CB Am, _A" & vbCrLf &
            "    L?CALL _LFOO") & "ENDASM", Output("A:Byte:6"))
    End Sub

    <Fact>
    Public Sub DestinationLettersFollowTheSize()
        Dim Text As String = Output("A:Word:1", "B:Long:1", "C:Nibble:1")
        ' The second letter after MOVE? follows the size: W for Word, N for Long, nothing for
        ' Nibble, and B for Byte as in the first test.
        Assert.Contains("    MOVE?BW Am, _A" & vbCrLf & "    MOVE?BN Bm, _B" & vbCrLf & "    MOVE?B Cm, _C" & vbCrLf, Text)
    End Sub

    <Fact>
    Public Sub EachCheckedCombinationGetsAMacroWithP1ChangingFastest()
        ' Two checked items per parameter give four macros, with the letter of P1 varying before
        ' that of P2.
        Dim Text As String = Output("A:Byte:1,5", "B:Byte:4,6")
        Dim Names() As String = Array.FindAll(Text.Split({vbCrLf}, StringSplitOptions.None), Function(L) L.Contains(" Macro "))
        Assert.Equal({"FOO?BC Macro Am, Bm", "FOO?SC Macro Am, Bm", "FOO?BL Macro Am, Bm", "FOO?SL Macro Am, Bm"}, Names)
        ' The String flag of FOO?SC is cleared again for FOO?BL.
        Assert.Contains("    MOVE?CB Bm, _B" & vbCrLf & "    L?CALL _LFOO_StringOut" & vbCrLf, Text)
        Assert.Contains("    MOVE?CB Bm, _B" & vbCrLf & "    L?CALL _LFOO" & vbCrLf & "    EndM" & vbCrLf &
            ";~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~" & vbCrLf & vbCrLf & "FOO?SL", Text)
    End Sub

    <Fact>
    Public Sub UnusedAndUncheckedParametersAddNothing()
        Assert.Equal(Header & Macro("FOO?B Macro Am" & vbCrLf & "    MOVE?BB Am, _A" & vbCrLf & "    L?CALL _LFOO") & "ENDASM",
            Output("A:Byte:1"))
        ' A parameter with nothing checked yields no macro at all, only Header and ENDASM.
        Assert.Equal(Header & "ENDASM", Output("A:Byte:"))
    End Sub
End Class
