' Shared helpers for a desktop program whose data lives in an Access .mdb file, with Public module
' fields holding connection, path and numeric state that any part of the program can read and
' change. set_cnn_oleb builds the Jet connection string, restoring the database from a template or
' ending the program when the file is absent. Most of the code converts Persian text between
' Unicode strings and a single-byte form. win2dos picks a position code for each character from
' its neighbours and hands it to return_dos_code, which maps it through a case table and then
' through the FoxDicCod/FoxDicStr lookup; Dos2win goes back through return_win_code. Both
' directions build output by prepending, so each reverses character order, and the remaining
' functions are standalone checks and readers.
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports Namvar.Ctrl
Module Converter

    Public strConn As String
    Public Sahm_karrafma_708 As Decimal
    Private timer_chare As Integer = 254

    ''' <summary>
    ''' Evaluated once, when the module's fields are first initialized: the running executable's
    ''' full path with .Con appended, so prog.exe becomes prog.exe.Con.
    ''' </summary>
    Public ConfigPathname As String = Application.ExecutablePath & ".Con"

    Public Connection_String As String

    ''' <summary>
    ''' File name that set_cnn_oleb joins to hesabdari_directory; changing it before that call
    ''' points the connection at another file.
    ''' </summary>
    Public DataBName As String = "data.mdb"
    ''' <summary>
    ''' This field and hesabdari_directory capture the process working directory when the module
    ''' initializes, not when they are used, so later changes of the current directory do not move
    ''' them.
    ''' </summary>
    Public Path_set As String = IO.Directory.GetCurrentDirectory
    Public myFilePath As String
    Public myFileName As String
    Public txt_mahl As String
    Public txt_sal As String
    Public txt_mah As String
    Public Mcode_sazeman As String
    Public Mname_sazeman As String
    Public Mazayalist5 As String
    Public Kosouratlist5 As String
    Public setMakhraj As Integer
    Public setNoeEs As String
    Public setLastTar As String
    Public Suspend As Boolean
    Public setAdmin As Boolean
    ''' <summary>
    ''' One shared ArrayList created with the module; every caller sees and changes the same
    ''' instance.
    ''' </summary>
    Public DefaultMazaya As New ArrayList
    Public hesabdari_directory As String = IO.Directory.GetCurrentDirectory
    ''' <summary>
    ''' These numeric fields start at zero and are only declared here; nothing in this module reads
    ''' or writes them.
    ''' </summary>
    Public MY_DSK_NUM As Integer = 0
    Public MY_DSK_TDD As Integer = 0
    Public MY_DSK_TROOZ As Double = 0
    Public MY_DSK_TMAH As Double = 0
    Public MY_DSK_TMAZ As Double = 0
    Public MY_DSK_TMASH As Double = 0
    Public MY_DSK_TTOTL As Double = 0
    Public MY_DSK_TBIME As Double = 0
    Public MY_DSK_TKOSO As Double = 0
    Public MY_DSK_BIC As Double = 0
    Public MY_DSK_RATE As Double = 0
    Public MY_DSK_PRATE As Double = 0
    Public MySystemDate As String
    Public Sale_jari As String
    Public Mahe_jari As String

    ''' <summary>
    ''' Returns the Jet 4.0 OLE DB connection string for DataBName inside hesabdari_directory, so a
    ''' folder dir gives Data Source=dir\data.mdb. The string is built before the existence check
    ''' and is returned unchanged whether or not the file had to be restored.
    ''' </summary>
    Function set_cnn_oleb() As String
        Dim Applocation As String = hesabdari_directory
        Dim Datamdb As String = Applocation
        Datamdb &= "\" & DataBName

        Dim myFilePathmdb As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Datamdb

        ' Recovery from a missing database needs the template Data.dft in the same folder; AndAlso
        ' skips the Yes/No prompt entirely when that template is absent.
        If Not IO.File.Exists(Datamdb) Then

            ' With no template, or when the user answers No, End terminates the whole application
            ' at once, so callers never get a return value in that case.
            If IO.File.Exists(Applocation & "\Data.dft") AndAlso fMsgBox.Show("فايل مربوط به اطلاعات سيستم موجود نیست آیا دوباره سازی شود؟", "اخطار", MessageBoxButtons.YesNo, MessageBoxIcon.Hand) = Windows.Forms.DialogResult.Yes Then
                ' Copies the template into place under the database name; the target was just
                ' found missing, so no overwrite is needed.
                IO.File.Copy(Applocation & "\data.dft", Datamdb)
            Else
                End
            End If
        End If
        Return myFilePathmdb
    End Function

    ''' <summary>
    ''' Normalizes text in two passes and leaves whitespace as it is. First it deletes Arabic-script
    ''' short-vowel and shadda marks, tatweel, Latin and Arabic commas, colon, Arabic semicolon,
    ''' braces, brackets, parentheses, guillemets and double quotes. Then it folds letter variants,
    ''' so a word spelled with Arabic yeh and kaf comes out the same as one spelled with Persian yeh
    ''' and keheh.
    ''' </summary>
    Public Function TrimE(ByVal E As String) As String

        E = E.Replace("ْ", "")
        E = E.Replace("ً", "")
        E = E.Replace("ٌ", "")
        E = E.Replace("َ", "")
        E = E.Replace("ُ", "")
        E = E.Replace("ِ", "")
        E = E.Replace("ّ", "")
        E = E.Replace("ٍ", "")
        E = E.Replace(",", "")
        E = E.Replace("،", "")
        E = E.Replace(":", "")
        E = E.Replace("؛", "")
        E = E.Replace("{", "")
        E = E.Replace("}", "")
        E = E.Replace("»", "")
        E = E.Replace("«", "")
        E = E.Replace("(", "")
        E = E.Replace(")", "")
        E = E.Replace("ـ", "")
        E = E.Replace(Chr(34), "")
        E = E.Replace("[", "")
        E = E.Replace("]", "")

        ' Alef with madda or hamza becomes bare alef, four yeh-like forms including yeh with hamza
        ' become Persian yeh, and waw with hamza becomes waw. Teh marbuta and heh with yeh above
        ' become heh, and Arabic kaf becomes keheh.
        E = E.Replace("آ", "ا")
        E = E.Replace("أ", "ا")
        E = E.Replace("إ", "ا")
        E = E.Replace("ي", "ی")
        E = E.Replace("ﯼ", "ی")
        E = E.Replace("ى", "ی")
        E = E.Replace("ئ", "ی")
        E = E.Replace("ؤ", "و")
        E = E.Replace("ة", "ه")
        E = E.Replace("ۀ", "ه")
        E = E.Replace("ك", "ک")

        Return E
    End Function
    ''' <summary>
    ''' Decodes a single-byte string back to text. Each character is mapped by return_win_code and
    ''' prepended, so the result comes out reversed, which undoes the reversal win2dos applies. An
    ''' empty input skips the loop and returns an empty string.
    ''' </summary>
    Public Function Dos2win(ByVal DOS___str As String) As String
        Dos2win = ""
        Dim len___str As Long
        For len___str = 0 To DOS___str.Length - 1
            ' When IfCapLock flags a character, a space is prepended along with its text, which
            ' leaves the space just after that text in the result: input AB with B flagged gives
            ' b, space, a.
            If (IfCapLock(DOS___str.Substring(len___str, 1))) Then
                Dos2win = return_win_code(DOS___str.Substring(len___str, 1)) & Space(1) & Dos2win
            Else
                Dos2win = return_win_code(DOS___str.Substring(len___str, 1)) & Dos2win
            End If
        Next
    End Function
    ''' <summary>
    ''' Decides from Asc of the character whether Dos2win adds a space after it. Twenty-six listed
    ''' codes and two letters matched by value return True; everything else returns False. Every
    ''' listed code is one that return_dos_code assigns for pos 0 or 3.
    ''' </summary>
    Public Function IfCapLock(ByVal d__str As String) As Boolean
        Select Case Asc(d__str)
            Case 146, 148, 150, 152, 154, 156, 158, 160, 167, 169, 171, 173, 226, 225, 230, 229, 237, 239, 233, 235, 241, 244, 246, 249, 252, 253
                Return True
            Case Else
                If d__str = "ک" Then
                    Return True
                End If
                If d__str = "ڈ" Then
                    Return True
                End If
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Converts a Unicode string to the single-byte form, right-aligned in a field of len___str
    ''' characters. It reads left to right, chooses a pos code 0–4 for each character from its
    ''' neighbours, and prepends each return_dos_code result, so output order is reversed. In most
    ''' branches pos 0 means linked to neither neighbour, 1 linked only to the next, 2 to both, and
    ''' 3 only to the previous, but alef often takes 1 where other letters take 3.
    ''' </summary>
    Public Function win2dos(ByVal win___str As String, ByVal len___str As Integer) As String
        win___str = LTrim(win___str)
        ' Blank or whitespace-only input returns len___str spaces without any conversion.
        If Len(win___str.Trim) = 0 Then
            Return Space(len___str)
        End If
        ' Commas are stripped here, so they never reach return_dos_code.
        win___str = win___str.Replace(",", "")
        Dim i As Long, s___str As String = "", string___str As String = ""
        ' Characters treated as non-letters: a neighbour found in this list breaks the link, so
        ' the current character gets an unlinked or end form.
        Dim alp_bil() As String = {" ", "!", "@", "#", "$", "~", "%", "*", "(", ")", "_", "+", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", "-", "=", "?", ">", "<", "&", "[", "]", "{", "}", "\", "'", ";", "»", "«", ":", Chr(34), "|", "،", "÷", ","}
        ' Letters that, by the checks below, never link to the character after them; when the
        ' previous character is one of these, the current one is treated as unlinked on that side.
        Dim arr_reghe() As String = {"ز", "ر", "ذ", "د", "و", "ژ", "ء", "ا", "آ"}
        ' Alef, alef madda and hamza, a subset of arr_reghe that can pair with a leading lam and
        ' that keeps pos 0 when it starts a word.
        Dim arr_right() As String = {"ا", "آ", "ء"}
        Dim start As String = ""

        '####################################################
        Dim i2 As Integer
        Dim lam As String = "ل"
        For i = 0 To win___str.Length - 1
            ' A single-character string gets pos 0.
            If (i = 0 And i = win___str.Length - 1) Then
                string___str = return_dos_code(win___str.Substring(i, 1), 0) & string___str
            ElseIf (i = 0 And Not (i = win___str.Length - 1)) Then
                ' First character followed by a letter. A lam followed by an arr_right letter is
                ' sent as one pos 4 code, and i is advanced so that partner is not converted
                ' again; an arr_right letter itself takes pos 0, and any other letter takes pos 1.
                If Array.IndexOf(alp_bil, win___str.Substring(i + 1, 1)) = -1 Then
                    If win___str.Substring(i, 1) = lam And Array.IndexOf(arr_right, win___str.Substring(i + 1, 1)) <> -1 Then
                        string___str = return_dos_code(win___str.Substring(i, 1), 4) & string___str
                        i = i + 1
                    ElseIf (Array.IndexOf(arr_right, win___str.Substring(i, 1)) <> -1) Then
                        string___str = return_dos_code(win___str.Substring(i, 1), 0) & string___str
                    Else
                        string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                    End If
                Else
                    ' The next character is a non-letter, so the first character stands alone with
                    ' pos 0.
                    string___str = return_dos_code(win___str.Substring(i, 1), 0) & string___str
                End If
            ElseIf (i = win___str.Length - 1) And i > 0 Then
                ' Last of several characters: it links back only if the previous one is a letter
                ' outside arr_reghe. In that case alef takes pos 1 and other letters pos 3;
                ' otherwise it takes pos 0.
                If Array.IndexOf(alp_bil, win___str.Substring(i - 1, 1)) = -1 And Array.IndexOf(arr_reghe, win___str.Substring(i - 1, 1)) = -1 Then
                    If win___str.Substring(i, 1) = "ا" Then
                        string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                    Else
                        string___str = return_dos_code(win___str.Substring(i, 1), 3) & string___str
                    End If
                Else
                    string___str = return_dos_code(win___str.Substring(i, 1), 0) & string___str
                End If
            Else
                If (win___str.Substring(i - 1, 1) = lam And win___str.Substring(i, 1) = "ا") Then
                    i2 = 232
                End If
                ' A middle character whose previous neighbour links to it takes pos 2 if the next
                ' is any letter, since only alp_bil is tested there. If the next is a non-letter,
                ' alef takes pos 1 and other letters pos 3.
                If (Array.IndexOf(alp_bil, win___str.Substring(i - 1, 1)) = -1 And Array.IndexOf(arr_reghe, win___str.Substring(i - 1, 1)) = -1) Then
                    If Array.IndexOf(alp_bil, win___str.Substring(i + 1, 1)) = -1 Then
                        string___str = return_dos_code(win___str.Substring(i, 1), 2) & string___str
                    ElseIf win___str.Substring(i, 1) = "ا" Then
                        string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                    Else
                        string___str = return_dos_code(win___str.Substring(i, 1), 3) & string___str
                    End If
                ElseIf (Array.IndexOf(alp_bil, win___str.Substring(i + 1, 1)) = -1 And Array.IndexOf(arr_reghe, win___str.Substring(i + 1, 1)) = -1) Then
                    If Array.IndexOf(arr_right, win___str.Substring(i, 1)) <> -1 Then
                        string___str = return_dos_code(win___str.Substring(i, 1), 0) & string___str
                    Else
                        string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                    End If
                Else
                    ' What remains has an unlinking previous neighbour and a next that is a
                    ' non-letter or an arr_reghe letter. These cases are split by whether the
                    ' previous is an arr_reghe letter and, within that, by whether it is also in
                    ' arr_right.
                    If (Array.IndexOf(arr_reghe, win___str.Substring(i - 1, 1)) <> -1) Then
                        If (Array.IndexOf(arr_right, win___str.Substring(i - 1, 1)) = -1) Then
                            ' The next is an arr_reghe letter that is not in arr_right: alef takes
                            ' pos 3 here and other letters pos 1.
                            If (Array.IndexOf(arr_reghe, win___str.Substring(i + 1, 1)) <> -1 And Array.IndexOf(arr_right, win___str.Substring(i + 1, 1)) = -1) Then
                                If win___str.Substring(i, 1) = "ا" Then
                                    string___str = return_dos_code(win___str.Substring(i, 1), 3) & string___str
                                Else
                                    string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                                End If
                            Else
                                ' The next is a space; because the previous is already known to be
                                ' in arr_reghe, the character takes pos 0.
                                If win___str.Substring(i + 1, 1) = " " Then
                                    If (Array.IndexOf(arr_reghe, win___str.Substring(i - 1, 1)) <> -1) Or Array.IndexOf(alp_bil, win___str.Substring(i - 1, 1)) <> -1 Or Array.IndexOf(arr_right, win___str.Substring(i - 1, 1)) <> -1 Then
                                        string___str = return_dos_code(win___str.Substring(i, 1), 0) & string___str
                                    Else
                                        string___str = return_dos_code(win___str.Substring(i, 1), 3) & string___str
                                    End If
                                Else
                                    If Array.IndexOf(arr_reghe, win___str.Substring(i - 1, 1)) <> -1 Then
                                        string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                                    Else
                                        string___str = return_dos_code(win___str.Substring(i, 1), 2) & string___str
                                    End If
                                End If
                            End If
                        Else
                            ' The previous is alef, alef madda or hamza. An arr_reghe letter next
                            ' gives pos 1, and a non-letter next gives pos 0, because alp_bil and
                            ' arr_reghe share no members.
                            If Array.IndexOf(alp_bil, win___str.Substring(i + 1, 1)) = -1 Then
                                string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                            Else
                                If (Array.IndexOf(arr_reghe, win___str.Substring(i + 1, 1)) <> -1 And Array.IndexOf(arr_right, win___str.Substring(i + 1, 1)) = -1) Then
                                    string___str = return_dos_code(win___str.Substring(i, 1), 2) & string___str
                                Else
                                    string___str = return_dos_code(win___str.Substring(i, 1), 0) & string___str
                                End If
                            End If
                        End If
                    Else
                        ' The previous is a non-letter and the next a non-letter or arr_reghe
                        ' letter: pos 1.
                        string___str = return_dos_code(win___str.Substring(i, 1), 1) & string___str
                    End If
                End If
            End If
        Next

        '#########################################################
        s___str = Chr(145) & Chr(243)
        ' Post-pass on the reversed output: Chr(145) followed by Chr(243), which is how an alef
        ' after a linked lam appears once reversed, collapses to Chr(242), the code the pos 4 path
        ' returns directly. The match happens only when readFromArray returned those characters
        ' for codes 145 and 243.
        string___str = string___str.Replace(s___str, Chr(242))

        ' Backspace and space characters are removed before padding, including any spaces that
        ' came from the input.
        string___str = string___str.Replace(vbBack, "")
        string___str = string___str.Replace(" ", "")
        ' Right-aligns the result, so 4 converted characters with len___str 10 get 6 leading
        ' spaces. len___str must be at least the converted length, because Space rejects a
        ' negative count.
        string___str = Space(len___str - string___str.Length) & string___str
        Return string___str
    End Function
    ''' <summary>
    ''' Maps one single-byte character back by its Asc value, collapsing the variant codes that
    ''' return_dos_code produces. For example, 146 and 147, the pos 0/3 and pos 1/2 codes given for
    ''' 200, both return Chr(200). Digits round-trip, 53 becoming 133 and 133 becoming 53 again, and
    ''' unlisted codes pass through as Chr of themselves.
    ''' </summary>
    Public Function return_win_code(ByVal DOS___chr As String) As String
        Dim code, rp As Integer, is_lam As Boolean = False
        Select Case Asc(DOS___chr)
            ' Code 139 comes back as a plain space (32).
            Case 139
                code = 32
            Case 141
                code = 194
            Case 142
                code = 198
            Case 143
                code = 193
            Case 144
                code = 199
            Case 145
                code = 199
            Case 147
                code = 200
            Case 146
                code = 200
            Case 149
                code = 129
            Case 148
                code = 129
            Case 151
                code = 202
            Case 150
                code = 202
            Case 153
                code = 203
            Case 152
                code = 203
            Case 155
                code = 204
            Case 154
                code = 204
            Case 157
                code = 141
            Case 156
                code = 141
            Case 159
                code = 205
            Case 158
                code = 205
            Case 161
                code = 206
            Case 160
                code = 206
            Case 162
                code = 207
            Case 163
                code = 208
            Case 164
                code = 209
            Case 165
                code = 210
            Case 166
                code = 142
            Case 168
                code = 211
            Case 167
                code = 211
            Case 170
                code = 212
            Case 169
                code = 212
            Case 172
                code = 213
            Case 171
                code = 213
            Case 174
                code = 214
            Case 173
                code = 214
            Case 175
                code = 216
            Case 224
                code = 217
            Case 226
                code = 218
            Case 225
                code = 218
            Case 228
                code = 218
            Case 227
                code = 218
            Case 230
                code = 219
            Case 229
                code = 219
            Case 232
                code = 219
            Case 231
                code = 219
            Case 238
                code = 223
            Case 237
                code = 223
            Case 240
                code = 144
            Case 239
                code = 144
            Case 234
                code = 221
            Case 233
                code = 221
            Case 236
                code = 222
            Case 235
                code = 222
            Case 243
                code = 225
            Case 241
                code = 225
            Case 245
                code = 227
            Case 244
                code = 227
            Case 247
                code = 228
            Case 246
                code = 228
            Case 248
                code = 230
            Case 251
                code = 229
            Case 250
                code = 229
            Case 242
                code = 225
                ' is_lam defers the return so that this one code yields the two-letter lam-alef
                ' string instead of Chr(225).
                is_lam = True
            Case 249
                code = 229
            Case 254
                code = 237
            Case 252
                code = 237
            Case 253
                code = 237
            Case 128
                code = 48
            Case 129
                code = 49
            Case 130
                code = 50
            Case 131
                code = 51
            Case 132
                code = 52
            Case 133
                code = 53
            Case 134
                code = 54
            Case 135
                code = 55
            Case 136
                code = 56
            Case 137
                code = 57
            Case Else
                code = Asc(DOS___chr)
        End Select
        If is_lam = True Then
            Return "لا"
        Else
            Return Chr(code)
        End If
    End Function

    ''' <summary>
    ''' Maps one Unicode character plus a pos code from win2dos to its single-byte output text. The
    ''' value i starts as Asc of the character, is fixed for six letters by explicit checks, and a
    ''' Select turns it into reverse_code. Most letters get one code for pos 0 or 3 and another for
    ''' pos 1 or 2, while 218 and 219 get a separate code for each of pos 0–3. The result normally
    ''' goes through readFromArray, and only the pos 4 lam case and codes 32 and 143 return
    ''' Chr(reverse_code) directly.
    ''' </summary>
    Public Function return_dos_code(ByVal win___chr As String, ByVal pos As Integer) As String
        Dim win_asc = Utf8_Windows_1256(win___chr), dos_code As Integer
        Dim Window_char(92) As Byte
        Window_char(0) = 146
        Window_char(1) = 147
        Window_char(2) = 144
        Window_char(3) = 145
        Window_char(4) = 148
        Window_char(5) = 149
        Window_char(6) = 150
        Window_char(7) = 151
        Window_char(8) = 152
        Window_char(9) = 153
        Window_char(10) = 156
        Window_char(11) = 157
        Window_char(12) = 154
        Window_char(13) = 155
        Window_char(14) = 158
        Window_char(15) = 159
        Window_char(16) = 160
        Window_char(17) = 161
        Window_char(18) = 162
        Window_char(19) = 163
        Window_char(20) = 164
        Window_char(21) = 165
        Window_char(22) = 166
        Window_char(23) = 167
        Window_char(24) = 168
        Window_char(25) = 169
        Window_char(26) = 170
        Window_char(27) = 171
        Window_char(28) = 172
        Window_char(29) = 173
        Window_char(30) = 174
        Window_char(31) = 175

        Window_char(32) = 224
        Window_char(33) = 225
        Window_char(34) = 226
        Window_char(35) = 227
        Window_char(36) = 228
        Window_char(37) = 229
        Window_char(38) = 230
        Window_char(39) = 231
        Window_char(40) = 232
        Window_char(41) = 233
        Window_char(42) = 234
        Window_char(43) = 235
        Window_char(44) = 236
        Window_char(45) = 237
        Window_char(46) = 238
        Window_char(47) = 237
        Window_char(48) = 238
        Window_char(49) = 239
        Window_char(50) = 240
        Window_char(51) = 241
        Window_char(52) = 243
        Window_char(53) = 244
        Window_char(54) = 245
        Window_char(55) = 246
        Window_char(56) = 247
        Window_char(57) = 249
        Window_char(58) = 250
        Window_char(59) = 251
        Window_char(60) = 248
        Window_char(61) = 252
        Window_char(62) = 254
        Window_char(63) = 252
        Window_char(64) = 254
        Window_char(65) = 143
        Window_char(66) = 142
        Window_char(67) = 141

        Window_char(68) = 128
        Window_char(69) = 129
        Window_char(70) = 130
        Window_char(71) = 131
        Window_char(72) = 132
        Window_char(73) = 133
        Window_char(74) = 134
        Window_char(75) = 135
        Window_char(76) = 136
        Window_char(77) = 137
        Window_char(78) = 61

        Window_char(79) = 43
        Window_char(80) = 47
        Window_char(81) = 45
        Window_char(82) = 139
        Window_char(83) = 120
        Window_char(84) = 40
        Window_char(85) = 41

        Window_char(86) = 138
        Window_char(87) = 58
        Window_char(88) = 37
        Window_char(89) = 44
        Window_char(90) = 46
        Window_char(91) = 34
        Window_char(92) = 33
        Dim Dos_Char(92) As Byte
        Dos_Char(0) = 200
        Dos_Char(1) = 200
        Dos_Char(2) = 199
        Dos_Char(3) = 199
        Dos_Char(4) = 129
        Dos_Char(5) = 129
        Dos_Char(6) = 202
        Dos_Char(7) = 202
        Dos_Char(8) = 203
        Dos_Char(9) = 203
        Dos_Char(10) = 141
        Dos_Char(11) = 141
        Dos_Char(12) = 204
        Dos_Char(13) = 204
        Dos_Char(14) = 205
        Dos_Char(15) = 205
        Dos_Char(16) = 206
        Dos_Char(17) = 206
        Dos_Char(18) = 207
        Dos_Char(19) = 208
        Dos_Char(20) = 209
        Dos_Char(21) = 210
        Dos_Char(22) = 142
        Dos_Char(23) = 211
        Dos_Char(24) = 211
        Dos_Char(25) = 212
        Dos_Char(26) = 212
        Dos_Char(27) = 213
        Dos_Char(28) = 213
        Dos_Char(29) = 214
        Dos_Char(30) = 214
        Dos_Char(31) = 216


        Dos_Char(32) = 217
        Dos_Char(33) = 218
        Dos_Char(34) = 218
        Dos_Char(35) = 218
        Dos_Char(36) = 218
        Dos_Char(37) = 219
        Dos_Char(38) = 219
        Dos_Char(39) = 219
        Dos_Char(40) = 219
        Dos_Char(41) = 221
        Dos_Char(42) = 221
        Dos_Char(43) = 222
        Dos_Char(44) = 222
        Dos_Char(45) = 152
        Dos_Char(46) = 152
        Dos_Char(47) = 223
        Dos_Char(48) = 223
        Dos_Char(49) = 144
        Dos_Char(50) = 144
        Dos_Char(51) = 225
        Dos_Char(52) = 225
        Dos_Char(53) = 227
        Dos_Char(54) = 227
        Dos_Char(55) = 228
        Dos_Char(56) = 228
        Dos_Char(57) = 229
        Dos_Char(58) = 229
        Dos_Char(59) = 229
        Dos_Char(60) = 230
        Dos_Char(61) = 236
        Dos_Char(62) = 236
        Dos_Char(63) = 237
        Dos_Char(64) = 237
        Dos_Char(65) = 193
        Dos_Char(66) = 198
        Dos_Char(67) = 194

        Dos_Char(68) = 48
        Dos_Char(69) = 49
        Dos_Char(70) = 50
        Dos_Char(71) = 51
        Dos_Char(72) = 52
        Dos_Char(73) = 53
        Dos_Char(74) = 54
        Dos_Char(75) = 55
        Dos_Char(76) = 56
        Dos_Char(77) = 57
        Dos_Char(78) = 61

        Dos_Char(79) = 43
        Dos_Char(80) = 47
        Dos_Char(81) = 45
        Dos_Char(82) = 95
        Dos_Char(83) = 42
        Dos_Char(84) = 40
        Dos_Char(85) = 41

        Dos_Char(86) = 161
        Dos_Char(87) = 58
        Dos_Char(88) = 37
        Dos_Char(89) = 230
        Dos_Char(90) = 46
        Dos_Char(91) = 34
        Dos_Char(92) = 33
        ' The loop below scans onyas from index 0 to 53 and stops at the first value whose Chr
        ' equals the character; i then takes that value.
        Dim onyas(53) As Byte
        onyas(0) = 40
        onyas(1) = 41

        onyas(2) = 48
        onyas(3) = 49
        onyas(4) = 50
        onyas(5) = 51
        onyas(6) = 52
        onyas(7) = 53
        onyas(8) = 54
        onyas(9) = 55
        onyas(10) = 56
        onyas(11) = 57

        onyas(12) = 60
        onyas(13) = 62
        onyas(14) = 91
        onyas(15) = 93

        onyas(16) = 129
        onyas(17) = 141
        onyas(18) = 142
        onyas(19) = 143
        onyas(20) = 144
        onyas(21) = 152

        onyas(22) = 161
        onyas(23) = 198
        onyas(24) = 199
        onyas(25) = 200
        onyas(26) = 202
        onyas(27) = 203
        onyas(28) = 204
        onyas(29) = 205
        onyas(30) = 206
        onyas(31) = 207
        onyas(32) = 208
        onyas(33) = 209
        onyas(34) = 210
        onyas(35) = 211
        onyas(36) = 212
        onyas(37) = 213
        onyas(38) = 214
        onyas(39) = 216
        onyas(40) = 217
        onyas(41) = 218
        onyas(42) = 219
        onyas(43) = 220
        onyas(44) = 221
        onyas(45) = 222
        onyas(46) = 223
        onyas(47) = 225
        onyas(48) = 227
        onyas(49) = 228
        onyas(50) = 229
        onyas(51) = 230
        onyas(52) = 237
        onyas(53) = 255

        Dim i As Integer = Asc(win___chr), bl_ As Boolean = False, reverse_code As Integer
        Dim j_ As Byte = 0, _ok As Boolean = False
        While True
            If win___chr = Chr(onyas(j_)) Then
                i = onyas(j_)
                bl_ = True
                Exit While
            End If
            j_ += 1
            If j_ > 53 Then Exit While
        End While
        ' These overrides set i from the character itself, so these letters reach the Select with
        ' fixed values whatever code page Asc used.
        If win___chr = "ئ" Then i = 198
        If win___chr = "ث" Then i = 203
        If win___chr = "ء" Then i = 193
        If win___chr = "ی" Or win___chr = "ى" Then i = 237
        If win___chr = "ب" Then i = 200
        If win___chr = "آ" Then i = 194


        Select Case i
            ' Paired brackets swap (40 and 41, 60 and 62, 91 and 93) because win2dos reverses
            ' character order; without the swap an opening bracket would face the wrong way in the
            ' output.
            Case 40
                reverse_code = 41
            Case 41
                reverse_code = 40
            ' ASCII digits 48–57 move to 128–137, which return_win_code maps back, so 53 becomes
            ' 133 and then 53 again.
            Case 48
                reverse_code = 128
            Case 49
                reverse_code = 129
            Case 50
                reverse_code = 130
            Case 51
                reverse_code = 131
            Case 52
                reverse_code = 132
            Case 53
                reverse_code = 133
            Case 54
                reverse_code = 134
            Case 55
                reverse_code = 135
            Case 56
                reverse_code = 136
            Case 57
                reverse_code = 137
            Case 60
                reverse_code = 62
            Case 62
                reverse_code = 60
            Case 91
                reverse_code = 93
            Case 93
                reverse_code = 91
            Case 129
                ' A pos with no branch for a letter, such as 4 for anything but 225, leaves
                ' reverse_code at its default 0.
                If pos = 0 Or pos = 3 Then
                    reverse_code = 148
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 149
                End If
            Case 141
                If pos = 0 Or pos = 3 Then
                    reverse_code = 156
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 157
                End If
            Case 142
                reverse_code = 166
            Case 143
                reverse_code = 143
            Case 144
                If pos = 0 Or pos = 3 Then
                    reverse_code = 239
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 240
                End If
            Case 152
                If pos = 0 Or pos = 3 Then
                    reverse_code = 237
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 238
                End If
            Case 161
                reverse_code = 138
            Case 191
                reverse_code = 140
            Case 193
                reverse_code = 143
            Case 194
                reverse_code = 141
            Case 198
                reverse_code = 142
            Case 199
                If pos = 0 Or pos = 3 Then
                    reverse_code = 144
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 145
                End If

            Case 200
                If pos = 0 Or pos = 3 Then
                    reverse_code = 146
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 147
                End If
            Case 202
                If pos = 0 Or pos = 3 Then
                    reverse_code = 150
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 151
                End If
            Case 203
                If pos = 0 Or pos = 3 Then
                    reverse_code = 152
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 153
                End If
            Case 204
                If pos = 0 Or pos = 3 Then
                    reverse_code = 154
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 155
                End If
            Case 205
                If pos = 0 Or pos = 3 Then
                    reverse_code = 158
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 159
                End If
            Case 206
                If pos = 0 Or pos = 3 Then
                    reverse_code = 160
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 161
                End If
            Case 207
                reverse_code = 162
            Case 208
                reverse_code = 163
            Case 209
                reverse_code = 164
            Case 210
                reverse_code = 165
            Case 211
                If pos = 0 Or pos = 3 Then
                    reverse_code = 167
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 168
                End If
            Case 212
                If pos = 0 Or pos = 3 Then
                    reverse_code = 169
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 170
                End If
            Case 213
                If pos = 0 Or pos = 3 Then
                    reverse_code = 171
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 172
                End If
            Case 214
                If pos = 0 Or pos = 3 Then
                    reverse_code = 173
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 174
                End If
            Case 216
                reverse_code = 175
            Case 217
                reverse_code = 224
            Case 218
                If pos = 0 Then
                    reverse_code = 225
                ElseIf pos = 1 Then
                    reverse_code = 228
                ElseIf pos = 2 Then
                    reverse_code = 227
                ElseIf pos = 3 Then
                    reverse_code = 226
                End If
            Case 219
                If pos = 0 Then
                    reverse_code = 229
                ElseIf pos = 1 Then
                    reverse_code = 232
                ElseIf pos = 2 Then
                    reverse_code = 231
                ElseIf pos = 3 Then
                    reverse_code = 230
                End If
            Case 220
                reverse_code = 139
            Case 221
                If pos = 0 Or pos = 3 Then
                    reverse_code = 233
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 234
                End If
            Case 222
                If pos = 0 Or pos = 3 Then
                    reverse_code = 235
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 236
                End If
            Case 223
                If pos = 0 Or pos = 3 Then
                    reverse_code = 237
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 238
                End If
            ' 225 is the only case with a pos 4 branch. It sets _ok so that Chr(242) is returned
            ' directly, skipping readFromArray, and win2dos sends pos 4 only for a leading lam
            ' paired with the next character.
            Case 225
                If pos = 0 Or pos = 3 Then
                    reverse_code = 241
                ElseIf pos = 1 Then
                    reverse_code = 243
                ElseIf pos = 2 Then
                    reverse_code = 243
                ElseIf pos = 4 Then
                    _ok = True
                    reverse_code = 242
                End If
            Case 227
                If pos = 0 Or pos = 3 Then
                    reverse_code = 244
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 245
                End If
            Case 228
                If pos = 0 Or pos = 3 Then
                    reverse_code = 246
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 247
                End If
            Case 229
                If pos = 0 Then
                    reverse_code = 249
                ElseIf pos = 1 Then
                    reverse_code = 251
                ElseIf pos = 2 Then
                    reverse_code = 250
                ElseIf pos = 3 Then
                    reverse_code = 249
                End If
            Case 230
                reverse_code = 248
            Case 237
                If pos = 3 Then
                    reverse_code = 252
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 254
                ElseIf pos = 0 Then
                    reverse_code = 253
                End If
            Case 236
                If pos = 3 Then
                    reverse_code = 252
                ElseIf pos = 1 Or pos = 2 Then
                    reverse_code = 254
                ElseIf pos = 0 Then
                    reverse_code = 253
                End If
            Case 255
                reverse_code = 255
            ' Anything unlisted keeps its own value, so a space stays 32.
            Case Else
                reverse_code = i
        End Select
        If _ok Then
            Return Chr(reverse_code)
        End If
        ' Codes 32 and 143 bypass the dictionary and come back as Chr of themselves; all others,
        ' including swapped brackets and shifted digits, are looked up through readFromArray.
        If reverse_code = 32 Or reverse_code = 143 Then
            If reverse_code = 143 Then
                Return Chr(143)
            End If
            Return Chr(reverse_code)
        End If

        Return readFromArray(reverse_code)
    End Function
    ''' <summary>
    ''' FoxDicCod and FoxDicStr are parallel 256-slot tables. A code matches when FoxDicCod(k) holds
    ''' its decimal text, and FoxDicStr(k) is then the output; this module only reads them.
    ''' </summary>
    Public FoxDicCod(255) As String

    Public FoxDicStr(255) As String
    ''' <summary>
    ''' Searches all 256 slots in order, comparing dcd, the decimal text of the code (an Integer 145
    ''' arrives as "145"), with FoxDicCod, and the first match wins. It returns "?" when nothing
    ''' matches, which is what every lookup yields while the tables hold Nothing.
    ''' </summary>
    Private Function readFromArray(ByVal dcd As String) As String
        Dim found As Boolean = False

        Dim j_ = 0
        While True
            If dcd = FoxDicCod(j_) Then
                readFromArray = FoxDicStr(j_)
                found = True

                Exit While
            End If
            j_ += 1
            If j_ > 255 Then Exit While
        End While
        If Not found Then
            readFromArray = "?"
        End If

    End Function

    ''' <summary>
    ''' Turns the string into bytes with Encoding.Default, the system ANSI code page on .NET
    ''' Framework, and reads those bytes back as windows-1256. When the system code page is already
    ''' 1256, characters it can represent come back unchanged; otherwise each byte is reinterpreted.
    ''' </summary>
    Function Utf8_Windows_1256(ByVal read As String) As String
        Dim fromEncoding As System.Text.Encoding = System.Text.Encoding.Default
        Dim toEncoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("windows-1256")
        Dim fromByteString As Byte() = fromEncoding.GetBytes(read)
        Return toEncoding.GetString(fromByteString)
    End Function
    ''' <summary>
    ''' Reverses a string by prepending each character, so abc gives cba. The parameter is untyped,
    ''' so Substring is late-bound; an empty string or Nothing has Len 0 and returns an empty
    ''' string.
    ''' </summary>
    Public Function f_sis(ByVal str_str) As String
        Dim i, len___str As Integer
        len___str = Len(str_str)
        i = 0
        Dim s___str As String = ""
        '#########################################################################
        If len___str > 0 Then
            For i = 0 To len___str - 1
                s___str = str_str.substring(i, 1) & s___str
            Next
            Return s___str
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Reads the whole file with StreamReader, which assumes UTF-8 unless a byte order mark says
    ''' otherwise, and closes it in Finally so the file is released even when ReadToEnd throws.
    ''' Exceptions from opening or reading still reach the caller.
    ''' </summary>
    Public Function LoadTextFile(ByVal FilePath As String) As String
        Dim Reader As IO.StreamReader
        Dim ReadText As String
        Try
            Reader = New IO.StreamReader(FilePath)
            ReadText = Reader.ReadToEnd

            LoadTextFile = ReadText
        Finally
            If Not (Reader Is Nothing) Then

                Reader.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the same text as LoadTextFile. Reader starts as Nothing, so the Finally check holds
    ''' when the constructor throws.
    ''' </summary>
    Public Function pTLoadTextFile(ByVal FilePath As String) As String
        Dim Reader As IO.StreamReader = Nothing
        Try

            Reader = New IO.StreamReader(FilePath)
            Dim ReadText As String = Reader.ReadToEnd

            Return ReadText
        Finally
            If Not Reader Is Nothing Then
                Reader.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Checks a ten-character code by a mod-11 check digit: the first nine digits are weighted 10
    ''' down to 2 and summed, and the remainder modulo 11 fixes the required tenth digit. Ten
    ''' identical digits are rejected before the sum, and any other length falls through to the
    ''' default False.
    ''' </summary>
    Public Function IsCodeMeli(ByVal meli_code As String) As Boolean
        Dim RakamEkhar As Integer
        If meli_code.Length = 10 Then
            If meli_code = "1111111111" Or meli_code = "0000000000" Or meli_code = "2222222222" Or meli_code = "3333333333" Or _
               meli_code = "4444444444" Or meli_code = "5555555555" Or meli_code = "6666666666" Or meli_code = "7777777777" _
               Or meli_code = "8888888888" Or meli_code = "9999999999" Then
                Return False
            Else
                ' Val reads each Char, and a non-digit character counts as 0 rather than failing.
                RakamEkhar = Int(Val(meli_code(9)))
                Dim xx As Integer = 0
                xx = Int(Val(meli_code(0))) * 10 + Int(Val(meli_code(1))) * 9 + Int(Val(meli_code(2))) * 8 + _
                        Int(Val(meli_code(3))) * 7 + Int(Val(meli_code(4))) * 6 + Int(Val(meli_code(5))) * 5 + _
                            Int(Val(meli_code(6))) * 4 + Int(Val(meli_code(7))) * 3 + Int(Val(meli_code(8))) * 2

                ' yy is xx mod 11, because xx / 11 is a Double that Int floors: xx = 100 gives 9 *
                ' 11 = 99, so yy = 1.
                Dim yy As Decimal = xx - Int(xx / 11) * 11
                ' And binds tighter than Or, so there are three cases: remainder 0 needs tenth
                ' digit 0, remainder 1 needs 1, and remainder 2–10 needs 11 minus yy, so yy = 4
                ' requires 7.
                If yy = 0 And yy = RakamEkhar Or yy = 1 And RakamEkhar = 1 Or yy > 1 And RakamEkhar = 11 - yy Then
                    Return True
                Else
                    Return False
                End If

            End If
        End If

    End Function
    ''' <summary>
    ''' Returns True when a yy/mm/dd string with a two-digit year fails the checks, and False when
    ''' it passes or is one of two blank masks. The string is prefixed with 14 to form a four-digit
    ''' year. Year, length, slash positions, month range and day range are then tested in that
    ''' order, and the first failure returns at once.
    ''' </summary>
    Public Function IsInvalidHijriDate(ByVal DDATE As String) As Boolean

        Dim CMONTH, p_, CYEAR, CDAY As Integer
        Dim TEMP As String

        IsInvalidHijriDate = False

        ' In VB string comparison Nothing equals the empty string, so an empty input also lands
        ' here and is reported invalid; the two blank masks below count as valid.
        If DDATE = Nothing Then
            IsInvalidHijriDate = 1
            Exit Function
        ElseIf DDATE = "    /  /  " Then
            Exit Function
        ElseIf DDATE = "0   /  /  " Then
            Exit Function
        ElseIf DDATE = Nothing Then
            Exit Function
        End If

        ' The two-digit year becomes 14yy, so 03/05/12 becomes 1403/05/12. The year test then
        ' rejects anything whose first four characters read below 1300, such as input that starts
        ' with a slash.
        DDATE = "14" & DDATE
        TEMP = DDATE
        CYEAR = Left(TEMP, 4)

        If Val(CYEAR) = 0 Or Val(CYEAR) < 1300 Then
            IsInvalidHijriDate = 1
            Exit Function
        End If

        ' Together with the two-character prefix, this requires eight characters after trimming,
        ' as in 03/05/12.
        If Len(Trim(TEMP)) <> 10 Then
            IsInvalidHijriDate = 1
            Exit Function
        End If

        ' The first slash must sit at position 5, right after 14yy; position 3 is also let through
        ' and gets a 13 prefix.
        p_ = InStr(1, TEMP, "/", CompareMethod.Text)
        If p_ <> 3 And p_ <> 5 Then
            IsInvalidHijriDate = 1
            Exit Function
        ElseIf p_ = 3 Then
            TEMP = Trim("13" & TEMP)
        End If

        ' Searches for the second slash from position 6; a slash at 7 means a one-digit month,
        ' which is padded with 0 so the month sits at positions 6–7.
        p_ = InStr(6, TEMP, "/", CompareMethod.Text)
        If p_ < 7 Or p_ > 8 Then
            IsInvalidHijriDate = 1
            Exit Function
        ElseIf p_ = 7 Then
            TEMP = Trim(Left(TEMP, 5) & "0" & Mid(TEMP, 6, Len(TEMP)))
        End If

        ' Mid's text is converted implicitly to Integer, so a non-numeric month raises
        ' InvalidCastException.
        CMONTH = Mid(TEMP, 6, 2)
        If CMONTH <= 0 Or CMONTH > 12 Then
            IsInvalidHijriDate = 1
            Exit Function
        End If

        ' A nine-character result has a one-digit day, which is padded so that Right(TEMP, 2)
        ' reads two digits.
        If Len(TEMP) = 9 Then
            TEMP = Trim(Left(TEMP, 8) & "0" & Right(TEMP, 1))
        End If
        CDAY = Right(TEMP, 2)

        ' Day 0 is rejected. Months 1–6 allow up to 31 days and months 7–12 up to 30, with no
        ' leap-year rule, so 03/07/31 fails while 03/06/31 passes.
        If Val(CDAY) = 0 Then
            IsInvalidHijriDate = 1
            Exit Function
        ElseIf Val(CMONTH) < 7 And Val(CDAY) > 31 Or
            Val(CMONTH) >= 7 And Val(CDAY) > 30 Then
            IsInvalidHijriDate = 1
            Exit Function
        End If

        ' Reached only after every check passes; 0 converts to False.
        IsInvalidHijriDate = 0

    End Function

End Module
