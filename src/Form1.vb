''' <summary>
''' Converts needle sizes in both directions between millimetres and US numbers, using two
''' hard-coded lookup tables that read the same text box and write to the same three labels. Button2
''' treats TextBox1 as millimetres and Button1 treats it as a US number. Each compares the raw text
''' against literal strings and, on a match, puts the converted size in Label1, the shared Greek
''' caption in Label2 and the unit of the input in Label3. The two tables hold the same 27 pairs, so
''' a result from one direction converts back in the other if it is retyped without its unit suffix.
''' Button3 quits the program and LinkLabel1 opens a web page.
''' </summary>
Public Class Form1

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The text is never parsed as a number. Every branch below is a plain string equality
        ' test, so surrounding spaces, a unit such as "2 mm" or an extra form like "2.0" match
        ' nothing and fall to the Else branch.
        Dim millimetres As String = TextBox1.Text

        ' Fractional sizes list both '.' and ',' as the decimal separator, and sometimes a
        ' trailing zero, because that is the only way the string tests can accept the different
        ' ways of typing them. The branches never overlap, so their order does not change the
        ' result.
        If millimetres = "1.50" Or millimetres = "1.5" Or millimetres = "1,5" Or millimetres = "1,50" Then
            Label1.Text = "000 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "1.25" Or millimetres = "1,25" Then
            Label1.Text = "4/0 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "1" Then
            Label1.Text = "5/0 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "0.75" Or millimetres = "0,75" Then
            Label1.Text = "6/0"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "0.5" Or millimetres = "0.50" Or millimetres = "0,5" Or millimetres = "0,50" Then
            Label1.Text = "8/0 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "1.75" Or millimetres = "1,75" Then
            Label1.Text = "00 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "2" Then
            Label1.Text = "0 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "2.25" Or millimetres = "2,25" Then
            Label1.Text = "1 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "2.5" Or millimetres = "2,5" Or millimetres = "2,50" Or millimetres = "2.50" Then
            Label1.Text = "1,5 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "2.75" Or millimetres = "2,75" Then
            Label1.Text = "2 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "3" Then
            Label1.Text = "2,5 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "3.25" Or millimetres = "3,25" Then
            Label1.Text = "3 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "3.5" Or millimetres = "3.50" Or millimetres = "3,5" Or millimetres = "3,50" Then
            Label1.Text = "4 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "3.75" Or millimetres = "3,75" Then
            Label1.Text = "5 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "4" Then
            Label1.Text = "6 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "4.5" Or millimetres = "4,5" Or millimetres = "4.50" Or millimetres = "4,50" Then
            Label1.Text = "7 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "5" Then
            Label1.Text = "8 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "5.5" Or millimetres = "5.50" Or millimetres = "5,5" Or millimetres = "5,50" Then
            Label1.Text = "9 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "6" Then
            Label1.Text = "10 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "6.5" Or millimetres = "6.50" Or millimetres = "6,5" Or millimetres = "6,50" Then
            Label1.Text = "10,5 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "8" Then
            Label1.Text = "11 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "9" Then
            Label1.Text = "13 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "10" Then
            Label1.Text = "15 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "12.75" Or millimetres = "12,75" Then
            Label1.Text = "17 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "15" Then
            Label1.Text = "19 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "19" Then
            Label1.Text = "35 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        ElseIf millimetres = "25" Then
            Label1.Text = "50 US"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "mm"
        Else
            Label2.Text = "Δεν υπάρχει αντίστοιχο νούμερο σε US"
            ' Label1 is cleared so that a result from an earlier click does not stay on screen
            ' under the not-found message.
            Label1.Text = ""
            ' Label3 is still set, so the unit shown always follows the button that was pressed.
            Label3.Text = "mm"
        End If
    End Sub

    ''' <summary>
    ''' This is the reverse of Button2_Click over the same 27 pairs. It fills the same labels, but
    ''' Label3 becomes "US" and Label1 gets a millimetre size. Example: "7" gives "4,5 mm", and
    ''' typing "4,5" into Button2 gives "7 US" again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim usNumber As String = TextBox1.Text

        ' US numbers are matched exactly as typed. "000", "00" and "0" are distinct keys, and the
        ' "n/0" forms must include the slash. The text Button2 writes, such as "4/0 US", matches
        ' nothing here because of its suffix.
        If usNumber = "000" Then
            Label1.Text = "1,5 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "4/0" Then
            Label1.Text = "1,25 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"

        ElseIf usNumber = "5/0" Then
            Label1.Text = "1,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"

        ElseIf usNumber = "6/0" Then
            Label1.Text = "0,75 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "8/0" Then
            Label1.Text = "0,5 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "00" Then
            Label1.Text = "1,75 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "0" Then
            Label1.Text = "2,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "1" Then
            Label1.Text = "2,25 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "1,5" Or usNumber = "1.5" Or usNumber = "1.50" Or usNumber = "1,50" Then
            Label1.Text = "2,5 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "2" Then
            Label1.Text = "2,75 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "2.5" Or usNumber = "2,5" Or usNumber = "2.50" Or usNumber = "2,50" Then
            Label1.Text = "3,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "3" Then
            Label1.Text = "3,25 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "4" Then
            Label1.Text = "3,5 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "5" Then
            Label1.Text = "3,75 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "6" Then
            Label1.Text = "4,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "7" Then
            Label1.Text = "4,5 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "8" Then
            Label1.Text = "5,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "9" Then
            Label1.Text = "5,5 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "10" Then
            Label1.Text = "6,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "10.5" Or usNumber = "10.50" Or usNumber = "10,5" Or usNumber = "10,50" Then
            Label1.Text = "6.5 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "11" Then
            Label1.Text = "8,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "13" Then
            Label1.Text = "9,0 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "15" Then
            Label1.Text = "10 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "17" Then
            Label1.Text = "12,75 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "19" Then
            Label1.Text = "15 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "35" Then
            Label1.Text = "19 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        ElseIf usNumber = "50" Then
            Label1.Text = "25 mm"
            Label2.Text = "Το αντίστοιχο νούμερο βελόνας είναι:"
            Label3.Text = "US"
        Else
            Label2.Text = "Δεν υπάρχει αντίστοιχη βελόνα σε mm"
            ' Label1 is emptied so that a previous conversion does not remain beside the not-found
            ' message in Label2.
            Label1.Text = ""
            Label3.Text = "US"
        End If
    End Sub

    ''' <summary>
    ''' The End statement stops the whole application at once. Any code that would run during normal
    ''' form closing is skipped.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Clicking the link passes a fixed web address to Process.Start so the system opens it.
        ' The returned process is not kept or checked.
        Process.Start("http://dorlevik.gr")
    End Sub

End Class
