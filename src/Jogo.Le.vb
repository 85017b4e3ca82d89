' Fills the Recordes form with the contents of six pipe-delimited files: four of them supply 15
' values each, one per control, and two supply 60 values each, grouped four at a time into 15 time
' strings shaped like "12:34". Le runs the files in a fixed sequence through two shared local
' buffers, valortxt and valortxttempo. Each buffer is wiped after its values are copied to the
' controls, so a file with fewer values cannot show values left over from an earlier file. The six
' path fields must hold the file locations before Le is called.
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Jogo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each field holds a path that Le opens with Dir and TextFieldParser; a path whose Dir result
    ''' is empty is skipped, and the controls it feeds get blank text.
    ''' </summary>
    Dim arqnometent, arqnometempo As String,
            arqtempotent, arqtempotempo As String,
            arqtenttent, arqtenttempo As String

    ''' <summary>
    ''' Le does no sorting or checking; it copies stored values straight into the Text of 90
    ''' Recordes controls, 15 per file, in the order they appear in each file.
    ''' </summary>
    Sub Le()
        Dim campo, c As Integer
        ' Index 0 of both arrays is never used, because filling starts at 1; a 15-value file
        ' therefore fits exactly, and a file with more than 15 (or 60) values makes campo go past
        ' the upper bound and raises IndexOutOfRangeException.
        Dim valortxt(15), valortxttempo(60) As String
        Dim linha() As String
        Dim vlinha As String
        Dim linha2() As String
        Dim vlinha2 As String
        Dim linha3() As String
        Dim vlinha3 As String
        Dim linha4() As String
        Dim vlinha4 As String
        Dim linha5() As String
        Dim vlinha5 As String
        Dim linha6() As String
        Dim vlinha6 As String

        ' campo counts across every line of the file and is not reset per line, so values spread
        ' over several lines fill the buffer one after another, just as if they were on a single
        ' line.
        campo = 1
        ' Dir returns an empty string when no file matches the path, so a missing file leaves the
        ' buffer as it is and the controls below get empty text.
        If Dir(arqnometent) <> "" Then
            Using parser As New TextFieldParser(arqnometent)
                parser.TextFieldType = FieldType.Delimited
                parser.SetDelimiters("|")
                Do While Not parser.EndOfData()
                    linha = parser.ReadFields()
                    For Each vlinha In linha
                        valortxt(campo) = vlinha
                        campo = campo + 1
                    Next
                Loop
            End Using
        End If

        campo = 1
        ' Slot n goes to control number n; on this first pass, unfilled slots are still Nothing,
        ' which is harmless because Text assignment here only shows them as blank.
        Recordes.NTent1.Text = valortxt(1) : Recordes.NTent2.Text = valortxt(2) : Recordes.NTent3.Text = valortxt(3) : Recordes.NTent4.Text = valortxt(4)
        Recordes.NTent5.Text = valortxt(5) : Recordes.NTent6.Text = valortxt(6) : Recordes.NTent7.Text = valortxt(7) : Recordes.NTent8.Text = valortxt(8)
        Recordes.NTent9.Text = valortxt(9) : Recordes.NTent10.Text = valortxt(10) : Recordes.NTent11.Text = valortxt(11) : Recordes.NTent12.Text = valortxt(12)
        Recordes.NTent13.Text = valortxt(13) : Recordes.NTent14.Text = valortxt(14) : Recordes.NTent15.Text = valortxt(15)

        ' Clearing is needed because valortxt is reused by the next 15-value file; without it, a
        ' shorter file would leave earlier names in its trailing controls.
        For c = 1 To 15
            valortxt(c) = ""
        Next

        campo = 1
        ' This file is read into the 60-slot buffer, four values per time entry, so a complete
        ' file holds 15 entries.
        If Dir(arqtempotent) <> "" Then
            Using parser2 As New TextFieldParser(arqtempotent)
                parser2.TextFieldType = FieldType.Delimited
                parser2.SetDelimiters("|")
                Do While Not parser2.EndOfData
                    linha2 = parser2.ReadFields
                    For Each vlinha2 In linha2
                        valortxttempo(campo) = vlinha2
                        campo = campo + 1
                    Next
                Loop
            End Using
        End If

        ' Slots 4n-3 to 4n make entry n, with a colon after the second value; for example, values
        ' 0, 7, 4 and 5 in slots 1 to 4 give "07:45", and a missing file gives just ":" because
        ' VB's & treats Nothing and "" as empty text.
        Recordes.TTent1.Text = valortxttempo(1) & valortxttempo(2) & ":" & valortxttempo(3) & valortxttempo(4)
        Recordes.TTent2.Text = valortxttempo(5) & valortxttempo(6) & ":" & valortxttempo(7) & valortxttempo(8)
        Recordes.TTent3.Text = valortxttempo(9) & valortxttempo(10) & ":" & valortxttempo(11) & valortxttempo(12)
        Recordes.TTent4.Text = valortxttempo(13) & valortxttempo(14) & ":" & valortxttempo(15) & valortxttempo(16)
        Recordes.TTent5.Text = valortxttempo(17) & valortxttempo(18) & ":" & valortxttempo(19) & valortxttempo(20)
        Recordes.TTent6.Text = valortxttempo(21) & valortxttempo(22) & ":" & valortxttempo(23) & valortxttempo(24)
        Recordes.TTent7.Text = valortxttempo(25) & valortxttempo(26) & ":" & valortxttempo(27) & valortxttempo(28)
        Recordes.TTent8.Text = valortxttempo(29) & valortxttempo(30) & ":" & valortxttempo(31) & valortxttempo(32)
        Recordes.TTent9.Text = valortxttempo(33) & valortxttempo(34) & ":" & valortxttempo(35) & valortxttempo(36)
        Recordes.TTent10.Text = valortxttempo(37) & valortxttempo(38) & ":" & valortxttempo(39) & valortxttempo(40)
        Recordes.TTent11.Text = valortxttempo(41) & valortxttempo(42) & ":" & valortxttempo(43) & valortxttempo(44)
        Recordes.TTent12.Text = valortxttempo(45) & valortxttempo(46) & ":" & valortxttempo(47) & valortxttempo(48)
        Recordes.TTent13.Text = valortxttempo(49) & valortxttempo(50) & ":" & valortxttempo(51) & valortxttempo(52)
        Recordes.TTent14.Text = valortxttempo(53) & valortxttempo(54) & ":" & valortxttempo(55) & valortxttempo(56)
        Recordes.TTent15.Text = valortxttempo(57) & valortxttempo(58) & ":" & valortxttempo(59) & valortxttempo(60)

        ' An entry with none of its four values read would show a lone colon, so each such control
        ' is set to empty text to match the blank name controls.
        If Recordes.TTent1.Text = ":" Then Recordes.TTent1.Text = ""
        If Recordes.TTent2.Text = ":" Then Recordes.TTent2.Text = ""
        If Recordes.TTent3.Text = ":" Then Recordes.TTent3.Text = ""
        If Recordes.TTent4.Text = ":" Then Recordes.TTent4.Text = ""
        If Recordes.TTent5.Text = ":" Then Recordes.TTent5.Text = ""
        If Recordes.TTent6.Text = ":" Then Recordes.TTent6.Text = ""
        If Recordes.TTent7.Text = ":" Then Recordes.TTent7.Text = ""
        If Recordes.TTent8.Text = ":" Then Recordes.TTent8.Text = ""
        If Recordes.TTent9.Text = ":" Then Recordes.TTent9.Text = ""
        If Recordes.TTent10.Text = ":" Then Recordes.TTent10.Text = ""
        If Recordes.TTent11.Text = ":" Then Recordes.TTent11.Text = ""
        If Recordes.TTent12.Text = ":" Then Recordes.TTent12.Text = ""
        If Recordes.TTent13.Text = ":" Then Recordes.TTent13.Text = ""
        If Recordes.TTent14.Text = ":" Then Recordes.TTent14.Text = ""
        If Recordes.TTent15.Text = ":" Then Recordes.TTent15.Text = ""


        ' Wiping all 60 slots keeps values from this file from appearing in the second time file
        ' if that one is shorter.
        For c = 1 To 60
            valortxttempo(c) = ""
        Next

        campo = 1
        ' Third pass reuses valortxt, which was cleared above, so every slot past the last value
        ' in this file shows as an empty string.
        If Dir(arqtenttent) <> "" Then
            Using parser3 As New TextFieldParser(arqtenttent)
                parser3.TextFieldType = FieldType.Delimited
                parser3.SetDelimiters("|")
                Do While Not parser3.EndOfData
                    linha3 = parser3.ReadFields
                    For Each vlinha3 In linha3
                        valortxt(campo) = vlinha3
                        campo = campo + 1
                    Next
                Loop
            End Using
        End If

        ' Same one-slot-per-control mapping as the first pass, this time to the NTTent controls.
        Recordes.NTTent1.Text = valortxt(1) : Recordes.NTTent2.Text = valortxt(2) : Recordes.NTTent3.Text = valortxt(3) : Recordes.NTTent4.Text = valortxt(4)
        Recordes.NTTent5.Text = valortxt(5) : Recordes.NTTent6.Text = valortxt(6) : Recordes.NTTent7.Text = valortxt(7) : Recordes.NTTent8.Text = valortxt(8)
        Recordes.NTTent9.Text = valortxt(9) : Recordes.NTTent10.Text = valortxt(10) : Recordes.NTTent11.Text = valortxt(11) : Recordes.NTTent12.Text = valortxt(12)
        Recordes.NTTent13.Text = valortxt(13) : Recordes.NTTent14.Text = valortxt(14) : Recordes.NTTent15.Text = valortxt(15)
        For c = 1 To 15
            valortxt(c) = ""
        Next

        campo = 1
        ' Fourth pass, into valortxt again after the clearing loop above; its values go to the
        ' NTempo controls.
        If Dir(arqnometempo) <> "" Then
            Using parser4 As New TextFieldParser(arqnometempo)
                parser4.TextFieldType = FieldType.Delimited
                parser4.SetDelimiters("|")
                Do While Not parser4.EndOfData()
                    linha4 = parser4.ReadFields()
                    For Each vlinha4 In linha4
                        valortxt(campo) = vlinha4
                        campo = campo + 1
                    Next
                Loop
            End Using
        End If
        campo = 1
        Recordes.NTempo1.Text = valortxt(1) : Recordes.NTempo2.Text = valortxt(2) : Recordes.NTempo3.Text = valortxt(3) : Recordes.NTempo4.Text = valortxt(4)
        Recordes.NTempo5.Text = valortxt(5) : Recordes.NTempo6.Text = valortxt(6) : Recordes.NTempo7.Text = valortxt(7) : Recordes.NTempo8.Text = valortxt(8)
        Recordes.NTempo9.Text = valortxt(9) : Recordes.NTempo10.Text = valortxt(10) : Recordes.NTempo11.Text = valortxt(11) : Recordes.NTempo12.Text = valortxt(12)
        Recordes.NTempo13.Text = valortxt(13) : Recordes.NTempo14.Text = valortxt(14) : Recordes.NTempo15.Text = valortxt(15)

        For c = 1 To 15
            valortxt(c) = ""
        Next


        campo = 1
        ' Second 60-value pass, laid out like the first: four values per entry, fifteen entries,
        ' starting from the buffer wiped at the end of the first time pass.
        If Dir(arqtempotempo) <> "" Then
            Using parser5 As New TextFieldParser(arqtempotempo)
                parser5.TextFieldType = FieldType.Delimited
                parser5.SetDelimiters("|")
                Do While Not parser5.EndOfData
                    linha5 = parser5.ReadFields
                    For Each vlinha5 In linha5
                        valortxttempo(campo) = vlinha5
                        campo = campo + 1
                    Next
                Loop
            End Using
        End If

        ' Same 4n-3 to 4n grouping as the TTent controls; for example, entry 2 is built from slots
        ' 5, 6, 7 and 8.
        Recordes.TTempo1.Text = valortxttempo(1) & valortxttempo(2) & ":" & valortxttempo(3) & valortxttempo(4)
        Recordes.TTempo2.Text = valortxttempo(5) & valortxttempo(6) & ":" & valortxttempo(7) & valortxttempo(8)
        Recordes.TTempo3.Text = valortxttempo(9) & valortxttempo(10) & ":" & valortxttempo(11) & valortxttempo(12)
        Recordes.TTempo4.Text = valortxttempo(13) & valortxttempo(14) & ":" & valortxttempo(15) & valortxttempo(16)
        Recordes.TTempo5.Text = valortxttempo(17) & valortxttempo(18) & ":" & valortxttempo(19) & valortxttempo(20)
        Recordes.TTempo6.Text = valortxttempo(21) & valortxttempo(22) & ":" & valortxttempo(23) & valortxttempo(24)
        Recordes.TTempo7.Text = valortxttempo(25) & valortxttempo(26) & ":" & valortxttempo(27) & valortxttempo(28)
        Recordes.TTempo8.Text = valortxttempo(29) & valortxttempo(30) & ":" & valortxttempo(31) & valortxttempo(32)
        Recordes.TTempo9.Text = valortxttempo(33) & valortxttempo(34) & ":" & valortxttempo(35) & valortxttempo(36)
        Recordes.TTempo10.Text = valortxttempo(37) & valortxttempo(38) & ":" & valortxttempo(39) & valortxttempo(40)
        Recordes.TTempo11.Text = valortxttempo(41) & valortxttempo(42) & ":" & valortxttempo(43) & valortxttempo(44)
        Recordes.TTempo12.Text = valortxttempo(45) & valortxttempo(46) & ":" & valortxttempo(47) & valortxttempo(48)
        Recordes.TTempo13.Text = valortxttempo(49) & valortxttempo(50) & ":" & valortxttempo(51) & valortxttempo(52)
        Recordes.TTempo14.Text = valortxttempo(53) & valortxttempo(54) & ":" & valortxttempo(55) & valortxttempo(56)
        Recordes.TTempo15.Text = valortxttempo(57) & valortxttempo(58) & ":" & valortxttempo(59) & valortxttempo(60)

        ' As before, entries for which no values were read end up as a bare colon and are blanked
        ' here.
        If Recordes.TTempo1.Text = ":" Then Recordes.TTempo1.Text = ""
        If Recordes.TTempo2.Text = ":" Then Recordes.TTempo2.Text = ""
        If Recordes.TTempo3.Text = ":" Then Recordes.TTempo3.Text = ""
        If Recordes.TTempo4.Text = ":" Then Recordes.TTempo4.Text = ""
        If Recordes.TTempo5.Text = ":" Then Recordes.TTempo5.Text = ""
        If Recordes.TTempo6.Text = ":" Then Recordes.TTempo6.Text = ""
        If Recordes.TTempo7.Text = ":" Then Recordes.TTempo7.Text = ""
        If Recordes.TTempo8.Text = ":" Then Recordes.TTempo8.Text = ""
        If Recordes.TTempo9.Text = ":" Then Recordes.TTempo9.Text = ""
        If Recordes.TTempo10.Text = ":" Then Recordes.TTempo10.Text = ""
        If Recordes.TTempo11.Text = ":" Then Recordes.TTempo11.Text = ""
        If Recordes.TTempo12.Text = ":" Then Recordes.TTempo12.Text = ""
        If Recordes.TTempo13.Text = ":" Then Recordes.TTempo13.Text = ""
        If Recordes.TTempo14.Text = ":" Then Recordes.TTempo14.Text = ""
        If Recordes.TTempo15.Text = ":" Then Recordes.TTempo15.Text = ""

        ' This clearing runs after the last time pass; no later code in Le reads valortxttempo.
        For c = 1 To 60
            valortxttempo(c) = ""
        Next

        campo = 1
        ' Last pass, again into valortxt, which was emptied after the NTempo controls were filled,
        ' so short files leave trailing controls blank.
        If Dir(arqtenttempo) <> "" Then
            Using parser6 As New TextFieldParser(arqtenttempo)
                parser6.TextFieldType = FieldType.Delimited
                parser6.SetDelimiters("|")
                Do While Not parser6.EndOfData
                    linha6 = parser6.ReadFields
                    For Each vlinha6 In linha6
                        valortxt(campo) = vlinha6
                        campo = campo + 1
                    Next
                Loop
            End Using
        End If
        ' The NTTempo controls take slots 1 to 15 in order, completing the six groups of fifteen
        ' controls on Recordes.
        Recordes.NTTempo1.Text = valortxt(1) : Recordes.NTTempo2.Text = valortxt(2) : Recordes.NTTempo3.Text = valortxt(3) : Recordes.NTTempo4.Text = valortxt(4)
        Recordes.NTTempo5.Text = valortxt(5) : Recordes.NTTempo6.Text = valortxt(6) : Recordes.NTTempo7.Text = valortxt(7) : Recordes.NTTempo8.Text = valortxt(8)
        Recordes.NTTempo9.Text = valortxt(9) : Recordes.NTTempo10.Text = valortxt(10) : Recordes.NTTempo11.Text = valortxt(11) : Recordes.NTTempo12.Text = valortxt(12)
        Recordes.NTTempo13.Text = valortxt(13) : Recordes.NTTempo14.Text = valortxt(14) : Recordes.NTTempo15.Text = valortxt(15)

        For c = 1 To 15
            valortxt(c) = ""
        Next
    End Sub

End Class
