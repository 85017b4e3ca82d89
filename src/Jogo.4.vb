Imports s = System.IO.File
Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes both high-score rankings from the Recordes controls to the six files, replacing their
    ''' contents. Each file gets one line of 15 entries in rank order, separated by "|", with no
    ''' trailing newline.
    ''' </summary>
    Sub Escreve()
        Dim nomerkent, nomerktempo, tempoent, tempotempo, tenrkent, tentrktempo As String
        ' Names are joined as typed. A name containing "|" adds extra fields and shifts every
        ' later entry on this line.
        nomerkent = Recordes.NTent1.Text & "|" & Recordes.NTent2.Text & "|" & Recordes.NTent3.Text & "|" & Recordes.NTent4.Text & "|" & Recordes.NTent5.Text & "|" & Recordes.NTent6.Text & "|" & Recordes.NTent7.Text & "|" & Recordes.NTent8.Text & "|" & Recordes.NTent9.Text & "|" & Recordes.NTent10.Text & "|" & Recordes.NTent11.Text & "|" & Recordes.NTent12.Text & "|" & Recordes.NTent13.Text & "|" & Recordes.NTent14.Text & "|" & Recordes.NTent15.Text
        nomerktempo = Recordes.NTempo1.Text & "|" & Recordes.NTempo2.Text & "|" & Recordes.NTempo3.Text & "|" & Recordes.NTempo4.Text & "|" & Recordes.NTempo5.Text & "|" & Recordes.NTempo6.Text & "|" & Recordes.NTempo7.Text & "|" & Recordes.NTempo8.Text & "|" & Recordes.NTempo9.Text & "|" & Recordes.NTempo10.Text & "|" & Recordes.NTempo11.Text & "|" & Recordes.NTempo12.Text & "|" & Recordes.NTempo13.Text & "|" & Recordes.NTempo14.Text & "|" & Recordes.NTempo15.Text
        ' Each time text contributes its characters 1, 2, 4 and 5 as separate fields, and its
        ' third character is dropped. A text "12:34" becomes "1|2|3|4", so this line always holds
        ' 60 fields. If a text is shorter than five characters, Mid returns empty strings for the
        ' missing positions, so the field count stays at 60.
        tempoent = Mid(Recordes.TTent1.Text, 1, 1) & "|" & Mid(Recordes.TTent1.Text, 2, 1) & "|" & Mid(Recordes.TTent1.Text, 4, 1) & "|" & Mid(Recordes.TTent1.Text, 5, 1) & "|" & Mid(Recordes.TTent2.Text, 1, 1) & "|" & Mid(Recordes.TTent2.Text, 2, 1) & "|" & Mid(Recordes.TTent2.Text, 4, 1) & "|" & Mid(Recordes.TTent2.Text, 5, 1) & "|" & Mid(Recordes.TTent3.Text, 1, 1) & "|" & Mid(Recordes.TTent3.Text, 2, 1) & "|" & Mid(Recordes.TTent3.Text, 4, 1) & "|" & Mid(Recordes.TTent3.Text, 5, 1) & "|" & Mid(Recordes.TTent4.Text, 1, 1) & "|" & Mid(Recordes.TTent4.Text, 2, 1) & "|" & Mid(Recordes.TTent4.Text, 4, 1) & "|" & Mid(Recordes.TTent4.Text, 5, 1) & "|" & Mid(Recordes.TTent5.Text, 1, 1) & "|" & Mid(Recordes.TTent5.Text, 2, 1) & "|" & Mid(Recordes.TTent5.Text, 4, 1) & "|" & Mid(Recordes.TTent5.Text, 5, 1) & "|" & Mid(Recordes.TTent6.Text, 1, 1) & "|" & Mid(Recordes.TTent6.Text, 2, 1) & "|" & Mid(Recordes.TTent6.Text, 4, 1) & "|" & Mid(Recordes.TTent6.Text, 5, 1) & "|" & Mid(Recordes.TTent7.Text, 1, 1) & "|" & Mid(Recordes.TTent7.Text, 2, 1) & "|" & Mid(Recordes.TTent7.Text, 4, 1) & "|" & Mid(Recordes.TTent7.Text, 5, 1) & "|" & Mid(Recordes.TTent8.Text, 1, 1) & "|" & Mid(Recordes.TTent8.Text, 2, 1) & "|" & Mid(Recordes.TTent8.Text, 4, 1) & "|" & Mid(Recordes.TTent8.Text, 5, 1) & "|" & Mid(Recordes.TTent9.Text, 1, 1) & "|" & Mid(Recordes.TTent9.Text, 2, 1) & "|" & Mid(Recordes.TTent9.Text, 4, 1) & "|" & Mid(Recordes.TTent9.Text, 5, 1) & "|" & Mid(Recordes.TTent10.Text, 1, 1) & "|" & Mid(Recordes.TTent10.Text, 2, 1) & "|" & Mid(Recordes.TTent10.Text, 4, 1) & "|" & Mid(Recordes.TTent10.Text, 5, 1) & "|" & Mid(Recordes.TTent11.Text, 1, 1) & "|" & Mid(Recordes.TTent11.Text, 2, 1) & "|" & Mid(Recordes.TTent11.Text, 4, 1) & "|" & Mid(Recordes.TTent11.Text, 5, 1) & "|" & Mid(Recordes.TTent12.Text, 1, 1) & "|" & Mid(Recordes.TTent12.Text, 2, 1) & "|" & Mid(Recordes.TTent12.Text, 4, 1) & "|" & Mid(Recordes.TTent12.Text, 5, 1) & "|" & Mid(Recordes.TTent13.Text, 1, 1) & "|" & Mid(Recordes.TTent13.Text, 2, 1) & "|" & Mid(Recordes.TTent13.Text, 4, 1) & "|" & Mid(Recordes.TTent13.Text, 5, 1) & "|" & Mid(Recordes.TTent14.Text, 1, 1) & "|" & Mid(Recordes.TTent14.Text, 2, 1) & "|" & Mid(Recordes.TTent14.Text, 4, 1) & "|" & Mid(Recordes.TTent14.Text, 5, 1) & "|" & Mid(Recordes.TTent15.Text, 1, 1) & "|" & Mid(Recordes.TTent15.Text, 2, 1) & "|" & Mid(Recordes.TTent15.Text, 4, 1) & "|" & Mid(Recordes.TTent15.Text, 5, 1)
        ' Same four-characters-per-entry layout as the attempts ranking, giving 60 fields for the
        ' time ranking.
        tempotempo = Mid(Recordes.TTempo1.Text, 1, 1) & "|" & Mid(Recordes.TTempo1.Text, 2, 1) & "|" & Mid(Recordes.TTempo1.Text, 4, 1) & "|" & Mid(Recordes.TTempo1.Text, 5, 1) & "|" & Mid(Recordes.TTempo2.Text, 1, 1) & "|" & Mid(Recordes.TTempo2.Text, 2, 1) & "|" & Mid(Recordes.TTempo2.Text, 4, 1) & "|" & Mid(Recordes.TTempo2.Text, 5, 1) & "|" & Mid(Recordes.TTempo3.Text, 1, 1) & "|" & Mid(Recordes.TTempo3.Text, 2, 1) & "|" & Mid(Recordes.TTempo3.Text, 4, 1) & "|" & Mid(Recordes.TTempo3.Text, 5, 1) & "|" & Mid(Recordes.TTempo4.Text, 1, 1) & "|" & Mid(Recordes.TTempo4.Text, 2, 1) & "|" & Mid(Recordes.TTempo4.Text, 4, 1) & "|" & Mid(Recordes.TTempo4.Text, 5, 1) & "|" & Mid(Recordes.TTempo5.Text, 1, 1) & "|" & Mid(Recordes.TTempo5.Text, 2, 1) & "|" & Mid(Recordes.TTempo5.Text, 4, 1) & "|" & Mid(Recordes.TTempo5.Text, 5, 1) & "|" & Mid(Recordes.TTempo6.Text, 1, 1) & "|" & Mid(Recordes.TTempo6.Text, 2, 1) & "|" & Mid(Recordes.TTempo6.Text, 4, 1) & "|" & Mid(Recordes.TTempo6.Text, 5, 1) & "|" & Mid(Recordes.TTempo7.Text, 1, 1) & "|" & Mid(Recordes.TTempo7.Text, 2, 1) & "|" & Mid(Recordes.TTempo7.Text, 4, 1) & "|" & Mid(Recordes.TTempo7.Text, 5, 1) & "|" & Mid(Recordes.TTempo8.Text, 1, 1) & "|" & Mid(Recordes.TTempo8.Text, 2, 1) & "|" & Mid(Recordes.TTempo8.Text, 4, 1) & "|" & Mid(Recordes.TTempo8.Text, 5, 1) & "|" & Mid(Recordes.TTempo9.Text, 1, 1) & "|" & Mid(Recordes.TTempo9.Text, 2, 1) & "|" & Mid(Recordes.TTempo9.Text, 4, 1) & "|" & Mid(Recordes.TTempo9.Text, 5, 1) & "|" & Mid(Recordes.TTempo10.Text, 1, 1) & "|" & Mid(Recordes.TTempo10.Text, 2, 1) & "|" & Mid(Recordes.TTempo10.Text, 4, 1) & "|" & Mid(Recordes.TTempo10.Text, 5, 1) & "|" & Mid(Recordes.TTempo11.Text, 1, 1) & "|" & Mid(Recordes.TTempo11.Text, 2, 1) & "|" & Mid(Recordes.TTempo11.Text, 4, 1) & "|" & Mid(Recordes.TTempo11.Text, 5, 1) & "|" & Mid(Recordes.TTempo12.Text, 1, 1) & "|" & Mid(Recordes.TTempo12.Text, 2, 1) & "|" & Mid(Recordes.TTempo12.Text, 4, 1) & "|" & Mid(Recordes.TTempo12.Text, 5, 1) & "|" & Mid(Recordes.TTempo13.Text, 1, 1) & "|" & Mid(Recordes.TTempo13.Text, 2, 1) & "|" & Mid(Recordes.TTempo13.Text, 4, 1) & "|" & Mid(Recordes.TTempo13.Text, 5, 1) & "|" & Mid(Recordes.TTempo14.Text, 1, 1) & "|" & Mid(Recordes.TTempo14.Text, 2, 1) & "|" & Mid(Recordes.TTempo14.Text, 4, 1) & "|" & Mid(Recordes.TTempo14.Text, 5, 1) & "|" & Mid(Recordes.TTempo15.Text, 1, 1) & "|" & Mid(Recordes.TTempo15.Text, 2, 1) & "|" & Mid(Recordes.TTempo15.Text, 4, 1) & "|" & Mid(Recordes.TTempo15.Text, 5, 1)
        ' Fifteen attempt counts, in the same rank order as the names file for this ranking.
        tenrkent = Recordes.NTTent1.Text & "|" & Recordes.NTTent2.Text & "|" & Recordes.NTTent3.Text & "|" & Recordes.NTTent4.Text & "|" & Recordes.NTTent5.Text & "|" & Recordes.NTTent6.Text & "|" & Recordes.NTTent7.Text & "|" & Recordes.NTTent8.Text & "|" & Recordes.NTTent9.Text & "|" & Recordes.NTTent10.Text & "|" & Recordes.NTTent11.Text & "|" & Recordes.NTTent12.Text & "|" & Recordes.NTTent13.Text & "|" & Recordes.NTTent14.Text & "|" & Recordes.NTTent15.Text
        tentrktempo = Recordes.NTTempo1.Text & "|" & Recordes.NTTempo2.Text & "|" & Recordes.NTTempo3.Text & "|" & Recordes.NTTempo4.Text & "|" & Recordes.NTTempo5.Text & "|" & Recordes.NTTempo6.Text & "|" & Recordes.NTTempo7.Text & "|" & Recordes.NTTempo8.Text & "|" & Recordes.NTTempo9.Text & "|" & Recordes.NTTempo10.Text & "|" & Recordes.NTTempo11.Text & "|" & Recordes.NTTempo12.Text & "|" & Recordes.NTTempo13.Text & "|" & Recordes.NTTempo14.Text & "|" & Recordes.NTTempo15.Text
        ' Deleting first turns the appends below into a full overwrite. File.Delete does nothing
        ' when the file is absent, but it throws if the path is empty or its folder does not
        ' exist.
        s.Delete(arqnometent)
        s.Delete(arqnometempo)
        s.Delete(arqtempotent)
        s.Delete(arqtempotempo)
        s.Delete(arqtenttent)
        s.Delete(arqtenttempo)
        ' All six files are already deleted at this point. If a write throws, that file and every
        ' one after it stay missing. AppendAllText creates each file again before writing.
        s.AppendAllText(arqnometent, nomerkent)
        s.AppendAllText(arqnometempo, nomerktempo)
        s.AppendAllText(arqtempotent, tempoent)
        s.AppendAllText(arqtempotempo, tempotempo)
        s.AppendAllText(arqtenttent, tenrkent)
        s.AppendAllText(arqtenttempo, tentrktempo)
    End Sub

End Class
