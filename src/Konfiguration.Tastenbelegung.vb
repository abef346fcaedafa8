Partial Public Class Konfiguration
    Inherits System.Windows.Forms.Form

    Private Sub ButtonKonfigÜbertragen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKonfigÜbertragen.Click
        '---Konfiguration wird in den seriellen Puffer geschrieben---

        '---Testen, ob die Verbindung zur Tastatur geöffnet ist---
        If comOpen = False Then 'Wenn die Verbindung noch nicht geöffenet wurde, dann
            ' If no connection can be made, nothing is sent.
            If Try_to_Connect() = False Then Exit Sub 'versuchen, diese herzustellen 
        End If
        ' Both are built before anything is sent, so an entry that is no number stops the transfer.
        Dim Konfig, Scancodes As String
        Try
            Konfig = KonfigByteString() : Scancodes = ScancodeByteString()
        Catch ex As Exception
            MsgBox(ex.Message) : Exit Sub
        End Try
        SendData(16, Konfig) 'Config senden.
        '---Scancodes übertragen---
        ' Only daten is sent, and it goes after the config.
        SendData(18, Scancodes) 'senden.
    End Sub

    ''' <summary>
    ''' The 64 configuration bytes, one character each, as Übertragen sends them and Speichern
    ''' writes them: the byte of address a stands at position a + 1.
    ''' </summary>
    Private Function KonfigByteString() As String
        Dim ByteString As String
        Dim input As Integer
        Dim ps2Int As Integer
        Dim usbInt As Integer
        ' With neither connection type checked, both flags stay 0.
        If RadioButtonPS2.Checked = True Then : ps2Int = 1 : Else : ps2Int = 0 : End If 'Welcher Keyboardmodus ist gewählt? fals PS/2 ausgewählt ist, wird der vordere Wert auf 1 gesetzt.
        If RadioButtonUSB.Checked = True Then : usbInt = 1 : Else : usbInt = 0 : End If 'Fals USB ausgewählt ist, wird der vordere Wert auf 1 gesetzt.
        If RadioButtonMatrix.Checked = True Then : input = 1 : Else : input = 0 : End If 'Ob Matrix oder Single Modus gewählt ist, wird in input gespeichert.
        ' Seven header bytes: two zeros, USB flag, PS/2 flag, matrix flag, then the X and Y
        ' counts. For example USB, matrix, X=4 and Y=3 give 00 00 01 00 01 04 03.
        ByteString = Chr(0) & Chr(0) & Chr(usbInt) & Chr(ps2Int) & Chr(input) & Chr(NumericUpDownX.Value) & Chr(NumericUpDownY.Value) 'Wichtungen zusammenaddieren und als &h-wert in bytestring speichern.
        For i = 0 To 15 'FOR-schleife, der die Sensoren, 
            ' SensorAktiv must hold at least 16 entries.
            If SensorAktiv(i) = True Then ' die Aktiviert sind (sensorAktiv(i) = True), ...
                ByteString = ByteString & Chr(1) 'jeweils eine Eins ...
            Else '... und die, die nicht aktiviert sind eine null...
                ByteString = ByteString & Chr(0) '... in den bytestring schreibt.
            End If
        Next
        'Die SensorX und SensorY Felder auslesen und im X-Matrix und Y-Matrix Format in den Bytestring schreiben
        'Ist dort kein Zahlenwert, wird &hFF aufgeschrieben (negativer gegenwert von Ziffern 0-9)
        'Ist dort 1, dann wird &h0 bis &hf aufgezeichnet weil &h0 = 1 ist.
        If SensorX1.Text <> "" Then : ByteString = ByteString & Chr(SensorX1.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        ' Entries are 1-based and sent 0-based, so "1" goes out as 0. An empty box, or one that X or Y
        ' (or Einzeltasten for SensorY1) hides, sends 255.
        If NumericUpDownX.Value >= 2 And SensorX2.Text <> "" Then : ByteString = ByteString & Chr(SensorX2.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 3 And SensorX3.Text <> "" Then : ByteString = ByteString & Chr(SensorX3.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 4 And SensorX4.Text <> "" Then : ByteString = ByteString & Chr(SensorX4.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 5 And SensorX5.Text <> "" Then : ByteString = ByteString & Chr(SensorX5.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 6 And SensorX6.Text <> "" Then : ByteString = ByteString & Chr(SensorX6.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 7 And SensorX7.Text <> "" Then : ByteString = ByteString & Chr(SensorX7.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 8 And SensorX8.Text <> "" Then : ByteString = ByteString & Chr(SensorX8.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 9 And SensorX9.Text <> "" Then : ByteString = ByteString & Chr(SensorX9.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 10 And SensorX10.Text <> "" Then : ByteString = ByteString & Chr(SensorX10.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 11 And SensorX11.Text <> "" Then : ByteString = ByteString & Chr(SensorX11.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 12 And SensorX12.Text <> "" Then : ByteString = ByteString & Chr(SensorX12.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 13 And SensorX13.Text <> "" Then : ByteString = ByteString & Chr(SensorX13.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 14 And SensorX14.Text <> "" Then : ByteString = ByteString & Chr(SensorX14.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 15 And SensorX15.Text <> "" Then : ByteString = ByteString & Chr(SensorX15.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownX.Value >= 16 And SensorX16.Text <> "" Then : ByteString = ByteString & Chr(SensorX16.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If RadioButtonMatrix.Checked And SensorY1.Text <> "" Then : ByteString = ByteString & Chr(SensorY1.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownY.Value >= 2 And SensorY2.Text <> "" Then : ByteString = ByteString & Chr(SensorY2.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownY.Value >= 3 And SensorY3.Text <> "" Then : ByteString = ByteString & Chr(SensorY3.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownY.Value >= 4 And SensorY4.Text <> "" Then : ByteString = ByteString & Chr(SensorY4.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownY.Value >= 5 And SensorY5.Text <> "" Then : ByteString = ByteString & Chr(SensorY5.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownY.Value >= 6 And SensorY6.Text <> "" Then : ByteString = ByteString & Chr(SensorY6.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownY.Value >= 7 And SensorY7.Text <> "" Then : ByteString = ByteString & Chr(SensorY7.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        If NumericUpDownY.Value >= 8 And SensorY8.Text <> "" Then : ByteString = ByteString & Chr(SensorY8.Text - 1) : Else : ByteString = ByteString & Chr(255) : End If
        ' Header 7 plus 16 active flags plus 24 sensor bytes makes 47, so 17 bytes of 255 bring
        ' the config to exactly 64 bytes.
        For i = 1 To 17 'Die restlichen 17 Bytes des 64 Byte großen Config-Files Invalidieren.
            ByteString = ByteString & Chr(255)
        Next

        Return ByteString
    End Function

    ''' <summary>
    ''' The scan codes of the grid, row by row, as Übertragen sends them and Speichern writes them.
    ''' </summary>
    Private Function ScancodeByteString() As String
        Dim matrixInhalt As String = "" : Dim daten As String = "" 'Variablen definieren
        Dim inhalt As String
        For i As Integer = 0 To NumericUpDownY.Value - 1 'für die Anzahl an Zeilen, ...
            For m As Integer = 0 To NumericUpDownX.Value - 1 '... die Anzahl an Spalten nach
                inhalt = DataGridView.Item(m, i).Value 'suche den gegenwert jedes Elements in der DataGridView und speichere es in Feld hp in format &hXX
                ' Every cell adds one byte: an empty one scan code 0, one of more than four
                ' characters its whole value, which stops the transfer when it is over FF.
                If Len(inhalt) <= 2 Or Len(inhalt) > 4 Then 'Wenn der Wert, der eingegeben wurde zwei oder nur ein Zeichen hatte (&hX oder &hXX), ...
                    matrixInhalt = matrixInhalt & Chr(0) 'dann setzte einen Blinddaten (&h00) als Index der Matrix (Matrix wird als feld im count 0-255 deklariert)...
                    daten = daten & Chr(CLng("&H0" & inhalt)) 'und schreibe die eingegebenen daten an dessen Stelle
                End If
                ' Three characters mean one hex digit of index and two of data. For example "1A3"
                ' gives index 1 and data &HA3.
                If Len(inhalt) = 3 Then 'Wenn der eingegebene wert, also der Blindindex, drei Zeichen hat (&hXXX), ...
                    matrixInhalt = matrixInhalt & Chr(CLng("&H" & Strings.Left(inhalt, 1))) 'dann schreibe das erste Zeichen als Indexwert der Matrix 
                    daten = daten & Chr(CLng("&H" & Strings.Right(inhalt, 2))) 'und die letzten beiden als Daten.
                End If
                ' For example "0204" gives index 2 and data 4.
                If Len(inhalt) = 4 Then 'Fals die daten 4-zeichentig sind, schreibe das erste und zweite Zeichen als index und drittes und viertes Zeichen an die Datenstelle der Matrix.
                    matrixInhalt = matrixInhalt & Chr(CLng("&H" & Strings.Left(inhalt, 2)))
                    daten = daten & Chr(CLng("&H" & Strings.Right(inhalt, 2)))
                End If
            Next
        Next
        Dim grd As Decimal = ((NumericUpDownX.Value * NumericUpDownY.Value) + 1) 'Füge so viele byte zwischen daten und index ein, wie ...
        ' Adds 64 - X*Y zero bytes, so the scan codes always end up at 64 bytes. For
        ' example 4x3 gives 12 data bytes plus 52 padding bytes. With 8x8 the loop adds nothing.
        For k = grd To 64 'Eingänge/Ausgänge existieren, um jeden Index der Matrix einen Wert zuzuschreiben
            daten = daten & Chr(0)
            matrixInhalt = matrixInhalt & Chr(0)
        Next
        Return daten
    End Function

    Private Sub RadioButtonMatrix_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonMatrix.CheckedChanged
        '---RadioButtonMatrix gedrückt: Y Sette wieder ausgeben und NumericUpDownY wieder aktivieren---
        If RadioButtonMatrix.Checked = True Then
            ' Switching back to matrix does not restore the earlier Y count. It stays at 1 until
            ' the user changes it.
            NumericUpDownY.Enabled = True : SensorY1.Visible = True
        End If
    End Sub

    Private Sub RadioButtonSingle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonSingle.CheckedChanged
        '---RadioButtonSingle gedrückt: Y Sette verstecken und NumericUpDownY deaktivieren, sowie auf 1 setzen---
        If RadioButtonSingle.Checked = True Then
            NumericUpDownY.Enabled = False : SensorY1.Visible = False
            ' Setting the value raises NumericUpDownY_ValueChanged, which hides SensorY2 to
            ' SensorY8 and cuts the grid to one row. This still works while the control is
            ' disabled.
            NumericUpDownY.Value = 1
        End If
    End Sub

    Private Sub NumericUpDownY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownY.ValueChanged
        '---NumericUpDownY wurde hoch oder runter gezählt---
        If NumericUpDownX.Value + NumericUpDownY.Value > 16 Then 'Falls mehr als 16 Eingänge eingestellt sind:
            MsgBox("Sie haben nur 16 Eingänge zur Verfügung")
            ' Lowering the value raises this handler again with the smaller count. Exit Sub keeps
            ' the rejected value from reaching the grid. At Y=1 nothing can be lowered, so the
            ' larger sum is kept.
            If NumericUpDownY.Value > 1 Then : NumericUpDownY.Value = NumericUpDownY.Value - 1 : Exit Sub : End If
        End If
        ' Row count follows Y, and the scan-code loop reads exactly this many rows.
        DataGridView.RowCount = NumericUpDownY.Value 'Anzahl Y Sätze auf den Wert von NumericUpDownY setzen
        ' SensorYn is shown only when Y is at least n. SensorY1 is left to the mode radio buttons.
        If NumericUpDownY.Value < 8 Then : SensorY8.Visible = False : Else : SensorY8.Visible = True : End If 'Anzahl Textbox Y Sätze auf den Wert von NumericUpDownY setzen
        If NumericUpDownY.Value < 7 Then : SensorY7.Visible = False : Else : SensorY7.Visible = True : End If 'Anzahl Textbox Y Sätze auf den Wert von NumericUpDownY setzen
        If NumericUpDownY.Value < 6 Then : SensorY6.Visible = False : Else : SensorY6.Visible = True : End If 'Anzahl Textbox Y Sätze auf den Wert von NumericUpDownY setzen
        If NumericUpDownY.Value < 5 Then : SensorY5.Visible = False : Else : SensorY5.Visible = True : End If 'Anzahl Textbox Y Sätze auf den Wert von NumericUpDownY setzen
        If NumericUpDownY.Value < 4 Then : SensorY4.Visible = False : Else : SensorY4.Visible = True : End If 'Anzahl Textbox Y Sätze auf den Wert von NumericUpDownY setzen
        If NumericUpDownY.Value < 3 Then : SensorY3.Visible = False : Else : SensorY3.Visible = True : End If 'Anzahl Textbox Y Sätze auf den Wert von NumericUpDownY setzen
        If NumericUpDownY.Value < 2 Then : SensorY2.Visible = False : Else : SensorY2.Visible = True : End If 'Anzahl Textbox Y Sätze auf den Wert von NumericUpDownY setzen
    End Sub

    Private Sub NumericUpDownX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownX.ValueChanged
        '---NumericUpDownX wurde hoch oder runter gezählt---
        ' X = 16 passes only with Y = 1, as Einzeltasten use all 16 inputs.
        If NumericUpDownX.Value + NumericUpDownY.Value > 16 And (NumericUpDownX.Value <> 16 Or NumericUpDownY.Value > 1) Then 'Falls mehr als 16 Eingänge eingestellt sind:
            MsgBox("Sie haben nur 16 Eingänge zur Verfügung")
            ' Lowering X re-enters this handler with the smaller value. Exit Sub stops the
            ' rejected count from being applied.
            If NumericUpDownX.Value > 1 Then : NumericUpDownX.Value = NumericUpDownX.Value - 1 : Exit Sub : End If
        End If
        DataGridView.ColumnCount = NumericUpDownX.Value 'Anzahl X Sätze auf den Wert von NumericUpDownX setzen
        ' Every column is set again each time because newly added columns start at the default
        ' width.
        For i As Integer = 0 To NumericUpDownX.Value - 1 'Breite der Spalten setzen
            DataGridView.Columns.Item(i).Width = 40
        Next
        ' SensorXn is shown only when X is at least n. SensorX1 always stays visible.
        If NumericUpDownX.Value < 16 Then : SensorX16.Visible = False : Else : SensorX16.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 15 Then : SensorX15.Visible = False : Else : SensorX15.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 14 Then : SensorX14.Visible = False : Else : SensorX14.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 13 Then : SensorX13.Visible = False : Else : SensorX13.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 12 Then : SensorX12.Visible = False : Else : SensorX12.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 11 Then : SensorX11.Visible = False : Else : SensorX11.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 10 Then : SensorX10.Visible = False : Else : SensorX10.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 9 Then : SensorX9.Visible = False : Else : SensorX9.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 8 Then : SensorX8.Visible = False : Else : SensorX8.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 7 Then : SensorX7.Visible = False : Else : SensorX7.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 6 Then : SensorX6.Visible = False : Else : SensorX6.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 5 Then : SensorX5.Visible = False : Else : SensorX5.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 4 Then : SensorX4.Visible = False : Else : SensorX4.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 3 Then : SensorX3.Visible = False : Else : SensorX3.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
        If NumericUpDownX.Value < 2 Then : SensorX2.Visible = False : Else : SensorX2.Visible = True : End If 'Anzahl Textbox X Sätze auf den Wert von NumericUpDownX setzen
    End Sub
End Class
