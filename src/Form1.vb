''' <summary>
''' Converts one typed letter into its character code and shows it four ways: hexadecimal, decimal,
''' the character again, and an eight-digit binary string. All the work happens in the button
''' handler. A Select Case turns the text box contents into hex digits, those digits are parsed into
''' an integer stored in the decimal label, and the character and binary outputs read that label
''' text back. A failed parse shows a message and blanks all four outputs, so no label keeps a
''' result from an earlier click. The About menu item only shows a message box.
''' </summary>
Public Class Form1

    Private Sub TexttxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reads txtword on each click and writes lblhex, lbldecimal, lblword and binary. Every path
    ''' through the handler either fills all four labels or, in the Catch, blanks all four.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' hexword starts as the raw input and is replaced by two hex digits only when a Case below
        ' matches.
        Dim hexword As String

        hexword = txtword.Text
        ' Each letter maps to its two hex digits, for example "K" gives "4B". Input that matches
        ' no case, such as digits or several letters, keeps its raw text in hexword. The Try below
        ' then parses that text as hex, so "41" shows " 0x 41", 65 and "A".
        Select Case hexword
            Case "A"
                hexword = "41"
            Case "B"
                hexword = "42"
            Case "C"
                hexword = "43"
            Case "D"
                hexword = "44"
            Case "E"
                hexword = "45"
            Case "F"
                hexword = "46"
            Case "G"
                hexword = "47"
            Case "H"
                hexword = "48"
            Case "I"
                hexword = "49"
            Case "J"
                hexword = "4A"
            Case "K"
                hexword = "4B"
            Case "L"
                hexword = "4C"
            Case "M"
                hexword = "4D"
            Case "N"
                hexword = "4E"
            Case "O"
                hexword = "4F"
            Case "P"
                hexword = "50"
            Case "Q"
                hexword = "51"
            Case "R"
                hexword = "52"
            Case "S"
                hexword = "53"
            Case "T"
                hexword = "54"
            Case "U"
                hexword = "55"
            Case "V"
                hexword = "56"
            Case "W"
                hexword = "57"
            Case "X"
                hexword = "58"
            Case "Y"
                hexword = "59"
            Case "Z"
                hexword = "5A"
            ' Setting hexword to "0" lets the parse below succeed after the message. Empty input
            ' therefore ends with " 0x 0", a decimal of 0, Chr(0) as the character and "00000000"
            ' as binary, rather than reaching the Catch.
            Case ""
                hexword = "0"
                MsgBox("Please Enter Something...")

            ' Each lowercase code is its uppercase code plus 0x20, so "A" is 41 and "a" is 61.
            Case "a"
                hexword = "61"
            Case "b"
                hexword = "62"
            Case "c"
                hexword = "63"
            Case "d"
                hexword = "64"
            Case "e"
                hexword = "65"
            Case "f"
                hexword = "66"
            Case "g"
                hexword = "67"
            Case "h"
                hexword = "68"
            Case "i"
                hexword = "69"
            Case "j"
                hexword = "6A"
            Case "k"
                hexword = "6B"
            Case "l"
                hexword = "6C"
            Case "m"
                hexword = "6D"
            Case "n"
                hexword = "6E"
            Case "o"
                hexword = "6F"
            Case "p"
                hexword = "70"
            Case "q"
                hexword = "71"
            Case "r"
                hexword = "72"
            Case "s"
                hexword = "73"
            Case "t"
                hexword = "74"
            Case "u"
                hexword = "75"
            Case "v"
                hexword = "76"
            Case "w"
                hexword = "77"
            Case "x"
                hexword = "78"
            Case "y"
                hexword = "79"
            Case "z"
                hexword = "7A"
        End Select


        ' The hex label is written before parsing, so text that later fails still appears here
        ' until the Catch blanks it.
        lblhex.Text = " 0x " & hexword
        ' The "&H" prefix makes the string conversion read the digits as hexadecimal, so "4A"
        ' becomes 74. Unmatched input that is not valid hex, such as "G1", or whose code Chr
        ' cannot give, such as "100", is refused with a message and clears every result.
        Try
            ' The Integer result is stored as decimal text in the label, so "&H4B" becomes 75 and
            ' the label shows "75".
            lbldecimal.Text = CType("&H" & hexword, Integer)
            ' The number is read back from the label text instead of a local variable, which makes
            ' lbldecimal the only carrier of the value between steps. For example, 75 gives "K".
            lblword.Text = Chr(CType(lbldecimal.Text, Integer))
        Catch
            MsgBox("Please Enter One Letter...")
            lblhex.Text = ""
            lbldecimal.Text = ""
            lblword.Text = ""
            binary.Text = ""
            ' Leaving here matters because the binary step below parses lbldecimal outside the
            ' Try. After the Catch has emptied that label, the parse would throw.
            Exit Sub
        End Try

        ' Binary is first written from the decimal value, in eight digits with leading zeros, so
        ' text that matches no letter, such as "41", still gets its own binary form.
        binary.Text = Convert.ToString(CType(lbldecimal.Text, Integer), 2).PadLeft(8, "0"c)
        ' This second table keys on the raw input again, not on hexword. Each entry is the code in
        ' eight digits with leading zeros, for example "a" is 0x61, which is 97 and gives 01100001.
        If txtword.Text = "a" Then
            ' Each If is tested on its own with no ElseIf, so at most one matches. For every
            ' letter in this table, the written string equals the one just computed from the
            ' decimal value, so a match leaves the result unchanged.
            binary.Text = "01100001"
        End If
        If txtword.Text = "b" Then
            binary.Text = "01100010"
        End If
        If txtword.Text = "c" Then
            binary.Text = "01100011"
        End If
        If txtword.Text = "d" Then
            binary.Text = "01100100"
        End If
        If txtword.Text = "e" Then
            binary.Text = "01100101"
        End If
        If txtword.Text = "f" Then
            binary.Text = "01100110"
        End If
        If txtword.Text = "g" Then
            binary.Text = "01100111"
        End If
        If txtword.Text = "h" Then
            binary.Text = "01101000"
        End If
        If txtword.Text = "i" Then
            binary.Text = "01101001"
        End If
        If txtword.Text = "j" Then
            binary.Text = "01101010"
        End If
        If txtword.Text = "k" Then
            binary.Text = "01101011"
        End If
        If txtword.Text = "l" Then
            binary.Text = "01101100"
        End If
        If txtword.Text = "m" Then
            binary.Text = "01101101"
        End If
        If txtword.Text = "n" Then
            binary.Text = "01101110"
        End If
        If txtword.Text = "o" Then
            binary.Text = "01101111"
        End If
        If txtword.Text = "p" Then
            binary.Text = "01110000"
        End If
        If txtword.Text = "q" Then
            binary.Text = "01110001"
        End If
        If txtword.Text = "r" Then
            binary.Text = "01110010"
        End If
        If txtword.Text = "s" Then
            binary.Text = "01110011"
        End If
        If txtword.Text = "t" Then
            binary.Text = "01110100"
        End If
        If txtword.Text = "u" Then
            binary.Text = "01110101"
        End If
        If txtword.Text = "v" Then
            binary.Text = "01110110"
        End If
        If txtword.Text = "w" Then
            binary.Text = "01110111"
        End If
        If txtword.Text = "x" Then
            binary.Text = "01111000"
        End If
        If txtword.Text = "y" Then
            binary.Text = "01111001"
        End If
        If txtword.Text = "z" Then
            binary.Text = "01111010"
        End If
        ' The uppercase entries follow the same pattern, for example "M" is 0x4D, which is 77 and
        ' gives 01001101.
        If txtword.Text = "A" Then
            binary.Text = "01000001"
        End If
        If txtword.Text = "B" Then
            binary.Text = "01000010"
        End If
        If txtword.Text = "C" Then
            binary.Text = "01000011"
        End If
        If txtword.Text = "D" Then
            binary.Text = "01000100"
        End If
        If txtword.Text = "E" Then
            binary.Text = "01000101"
        End If
        If txtword.Text = "F" Then
            binary.Text = "01000110"
        End If
        If txtword.Text = "G" Then
            binary.Text = "01000111"
        End If
        If txtword.Text = "H" Then
            binary.Text = "01001000"
        End If
        If txtword.Text = "I" Then
            binary.Text = "01001001"
        End If
        If txtword.Text = "J" Then
            binary.Text = "01001010"
        End If
        If txtword.Text = "K" Then
            binary.Text = "01001011"
        End If
        If txtword.Text = "L" Then
            binary.Text = "01001100"
        End If
        If txtword.Text = "M" Then
            binary.Text = "01001101"
        End If
        If txtword.Text = "N" Then
            binary.Text = "01001110"
        End If
        If txtword.Text = "O" Then
            binary.Text = "01001111"
        End If
        If txtword.Text = "P" Then
            binary.Text = "01010000"
        End If
        If txtword.Text = "Q" Then
            binary.Text = "01010001"
        End If
        If txtword.Text = "R" Then
            binary.Text = "01010010"
        End If
        If txtword.Text = "S" Then
            binary.Text = "01010011"
        End If
        If txtword.Text = "T" Then
            binary.Text = "01010100"
        End If
        If txtword.Text = "U" Then
            binary.Text = "01010101"
        End If
        If txtword.Text = "V" Then
            binary.Text = "01010110"
        End If
        If txtword.Text = "W" Then
            binary.Text = "01010111"
        End If
        If txtword.Text = "X" Then
            binary.Text = "01011000"
        End If
        If txtword.Text = "Y" Then
            binary.Text = "01011001"
        End If
        ' Input that matches none of these entries, such as "41", keeps the binary computed from
        ' the decimal label, here 65 giving 01000001.
        If txtword.Text = "Z" Then
            binary.Text = "01011010"
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Only shows a fixed message box and reads or changes none of the conversion labels.
        MsgBox("Converter Pro V 1. Created By SampleAuthor.")
    End Sub
End Class
