' Keeps running column totals on Converter while a row is edited, and shows each text field's
' length against a limit stored in its label. Each amount box takes its value out of its Converter
' total on Enter and adds its current value back on Leave, so the total leaves out the field while
' it is being edited and counts whatever the field holds on exit. The matching SUM_ control shows
' that total. Text fields rewrite their label as "length/limit", using STATEfIELD as scratch space
' to keep the limit after the slash, and colour the label from a win2dos length test, a date check
' or a national-code check. One check box shows or hides all these labels and totals together.
Partial Public Class FrmDbfRowEdit
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only sets DialogResult to OK. No field is checked or copied here, and the running totals on
    ''' Converter stay as they are.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Enter and Leave must come in pairs, with Enter taking out exactly what Leave later adds
    ''' back. For example, a total of 1000 with this box holding 200 drops to 800 on Enter. If the
    ''' user types 350 and leaves, the total becomes 1150. A value set in code without a focus
    ''' change is never counted.
    ''' </summary>
    Private Sub txt_DSW_ROOZ_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_ROOZ.Enter
        ' The numeric total is put into Text by implicit conversion, so its string form is what
        ' the SUM_ control shows.
        Converter.MY_DSK_TROOZ -= (txt_DSW_ROOZ.NormalValue)
        Me.SUM_DSW_ROOZ.Text = Converter.MY_DSK_TROOZ
        SUM_DSW_ROOZ.ThousandSeparator = True
    End Sub

    ''' <summary>
    ''' NormalValue is read again at Leave, so whatever the box holds on exit is added back, not the
    ''' value seen at Enter.
    ''' </summary>
    Private Sub txt_DSW_ROOZ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_ROOZ.Leave
        Converter.MY_DSK_TROOZ += (txt_DSW_ROOZ.NormalValue)
        Me.SUM_DSW_ROOZ.Text = Converter.MY_DSK_TROOZ
        SUM_DSW_ROOZ.ThousandSeparator = True
    End Sub

    ''' <summary>
    ''' Same Enter/Leave pairing as the day field, kept on the MY_DSK_TMAZ total.
    ''' </summary>
    Private Sub txt_DSW_MAZ_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_MAZ.Enter
        Converter.MY_DSK_TMAZ -= (txt_DSW_MAZ.NormalValue)
        SUM_DSW_MAZ.Text = Converter.MY_DSK_TMAZ
        SUM_DSW_MAZ.ThousandSeparator = True
    End Sub

    Private Sub txt_DSW_MAZ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_MAZ.Leave
        Converter.MY_DSK_TMAZ += (txt_DSW_MAZ.NormalValue)
        SUM_DSW_MAZ.Text = Converter.MY_DSK_TMAZ
        SUM_DSW_MAZ.ThousandSeparator = True
    End Sub

    ''' <summary>
    ''' Same pairing, kept on MY_DSK_TMAH. Each box has its own Converter total, and no handler
    ''' touches another box's total.
    ''' </summary>
    Private Sub txt_DSW_MAH_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_MAH.Enter
        Converter.MY_DSK_TMAH -= (txt_DSW_MAH.NormalValue)
        SUM_DSW_MAH.Text = Converter.MY_DSK_TMAH
        SUM_DSW_MAH.ThousandSeparator = True
    End Sub

    Private Sub txt_DSW_MAH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_MAH.Leave
        Converter.MY_DSK_TMAH += (txt_DSW_MAH.NormalValue)
        SUM_DSW_MAH.Text = Converter.MY_DSK_TMAH
        SUM_DSW_MAH.ThousandSeparator = True
    End Sub

    ''' <summary>
    ''' Same pairing, kept on MY_DSK_TMASH.
    ''' </summary>
    Private Sub txt_DSW_MASH_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_MASH.Enter
        Converter.MY_DSK_TMASH -= (txt_DSW_MASH.NormalValue)
        SUM_DSW_MASH.Text = Converter.MY_DSK_TMASH
        SUM_DSW_MASH.ThousandSeparator = True
    End Sub

    Private Sub txt_DSW_MASH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_MASH.Leave
        Converter.MY_DSK_TMASH += (txt_DSW_MASH.NormalValue)
        SUM_DSW_MASH.Text = Converter.MY_DSK_TMASH
        SUM_DSW_MASH.ThousandSeparator = True
    End Sub

    ''' <summary>
    ''' The total box is handled like the others. Its Converter total comes only from its own Enter
    ''' and Leave events and is not summed from the other fields here.
    ''' </summary>
    Private Sub txt_DSW_TOTL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_TOTL.Enter
        Converter.MY_DSK_TTOTL -= (txt_DSW_TOTL.NormalValue)
        SUM_DSW_TOTL.Text = Converter.MY_DSK_TTOTL
        SUM_DSW_TOTL.ThousandSeparator = True
    End Sub

    Private Sub txt_DSW_TOTL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_TOTL.Leave
        Converter.MY_DSK_TTOTL += (txt_DSW_TOTL.NormalValue)
        SUM_DSW_TOTL.Text = Converter.MY_DSK_TTOTL
        SUM_DSW_TOTL.ThousandSeparator = True
    End Sub


    ''' <summary>
    ''' Same pairing, kept on MY_DSK_TBIME.
    ''' </summary>
    Private Sub txt_DSW_BIME_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_BIME.Enter
        Converter.MY_DSK_TBIME -= (txt_DSW_BIME.NormalValue)
        SUM_DSW_BIME.Text = Converter.MY_DSK_TBIME
        SUM_DSW_BIME.ThousandSeparator = True
    End Sub

    Private Sub txt_DSW_BIME_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_BIME.Leave
        Converter.MY_DSK_TBIME += (txt_DSW_BIME.NormalValue)
        SUM_DSW_BIME.Text = Converter.MY_DSK_TBIME
        SUM_DSW_BIME.ThousandSeparator = True
    End Sub

    ''' <summary>
    ''' Empty, so totals do not follow keystrokes. They change only through the Enter and Leave
    ''' handlers.
    ''' </summary>
    Private Sub txt_DSW_ROOZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_ROOZ.TextChanged
    End Sub

    ''' <summary>
    ''' Same pairing, kept on MY_DSK_TDD.
    ''' </summary>
    Private Sub txt_DSW_DD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_DD.Enter
        Converter.MY_DSK_TDD -= (txt_DSW_DD.NormalValue)
        SUM_DSW_DD.Text = Converter.MY_DSK_TDD
        SUM_DSW_DD.ThousandSeparator = True
    End Sub

    Private Sub txt_DSW_DD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DSW_DD.Leave
        Converter.MY_DSK_TDD += (txt_DSW_DD.NormalValue)
        SUM_DSW_DD.Text = Converter.MY_DSK_TDD
        SUM_DSW_DD.ThousandSeparator = True
    End Sub

    ''' <summary>
    ''' Empty. Nothing here sets the starting totals or label limits, so both must already be in
    ''' place when the form is shown.
    ''' </summary>
    Private Sub FrmDbfRowEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Length-only fields: the label count is refreshed but its colour is never changed.
    ''' </summary>
    Private Sub txt_DSW_ID_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_ID.Leave
        ' The label must already hold text with a slash, such as "0/10". Without one, STATEfIELD
        ' has a single element and index 1 throws. Only the first part after a slash is kept, so
        ' any further slashes are dropped on rewrite.
        STATEfIELD = lbl_DSW_ID.Text.Split("/")
        ' For example, label "3/10" with the box holding "abcde" becomes "5/10". The count is the
        ' text box's own length.
        lbl_DSW_ID.Text = CStr(txt_DSW_ID.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    Private Sub txt_DSW_YY_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_YY.Leave
        STATEfIELD = lbl_DSW_YY.Text.Split("/")
        lbl_DSW_YY.Text = CStr(txt_DSW_YY.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same count refresh as the other length-only fields, with no colour change.
    ''' </summary>
    Private Sub txt_DSW_MM_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_MM.Leave
        STATEfIELD = lbl_DSW_MM.Text.Split("/")
        lbl_DSW_MM.Text = CStr(txt_DSW_MM.Text.Length) & "/" & STATEfIELD(1)
    End Sub


    ''' <summary>
    ''' Same count refresh, with no colour change.
    ''' </summary>
    Private Sub txt_DSW_LISTNO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_LISTNO.Leave
        STATEfIELD = lbl_DSW_LISTNO.Text.Split("/")
        lbl_DSW_LISTNO.Text = CStr(txt_DSW_LISTNO.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same count refresh, with no colour change.
    ''' </summary>
    Private Sub txt_DSW_ID1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_ID1.Leave
        STATEfIELD = lbl_DSW_ID1.Text.Split("/")
        lbl_DSW_ID1.Text = CStr(txt_DSW_ID1.Text.Length) & "/" & STATEfIELD(1)
    End Sub


    Private Sub txt_DSW_FNAME_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_FNAME.Leave
        STATEfIELD = lbl_DSW_FNAME.Text.Split("/")
        ' The yellow test uses the length of the win2dos result and compares it with Val of the
        ' part after the slash, which is the limit. Val gives 0 for non-numeric text, so then any
        ' non-empty result turns the label yellow.
        If win2dos(txt_DSW_FNAME.Text, txt_DSW_FNAME.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_FNAME.ForeColor = Color.Yellow
        Else
            lbl_DSW_FNAME.ForeColor = Color.GreenYellow

        End If
        ' The number written is txt_DSW_FNAME.Text.Length, while the colour above came from the
        ' length of the win2dos result, so the two can differ.
        lbl_DSW_FNAME.Text = CStr(txt_DSW_FNAME.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same length test and count refresh as the first-name field.
    ''' </summary>
    Private Sub txt_DSW_LNAME_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_LNAME.Leave

        STATEfIELD = lbl_DSW_LNAME.Text.Split("/")
        If win2dos(txt_DSW_LNAME.Text, txt_DSW_LNAME.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_LNAME.ForeColor = Color.Yellow
        Else
            lbl_DSW_LNAME.ForeColor = Color.GreenYellow

        End If
        lbl_DSW_LNAME.Text = CStr(txt_DSW_LNAME.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same pattern: yellow when the converted length exceeds the label's limit, GreenYellow
    ''' otherwise.
    ''' </summary>
    Private Sub txt_DSW_DNAME_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_DNAME.Leave
        STATEfIELD = lbl_DSW_DNAME.Text.Split("/")
        If win2dos(txt_DSW_DNAME.Text, txt_DSW_DNAME.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_DNAME.ForeColor = Color.Yellow
        Else
            lbl_DSW_DNAME.ForeColor = Color.GreenYellow

        End If
        lbl_DSW_DNAME.Text = CStr(txt_DSW_DNAME.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same pattern as the other text fields.
    ''' </summary>
    Private Sub txt_DSW_IDNO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_IDNO.Leave
        STATEfIELD = lbl_DSW_IDNO.Text.Split("/")
        If win2dos(txt_DSW_IDNO.Text, txt_DSW_IDNO.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_IDNO.ForeColor = Color.Yellow
        Else
            lbl_DSW_IDNO.ForeColor = Color.GreenYellow

        End If
        lbl_DSW_IDNO.Text = CStr(txt_DSW_IDNO.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same pattern as the other text fields.
    ''' </summary>
    Private Sub txt_DSW_IDPLC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_IDPLC.Leave
        STATEfIELD = lbl_DSW_IDPLC.Text.Split("/")
        If win2dos(txt_DSW_IDPLC.Text, txt_DSW_IDPLC.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_IDPLC.ForeColor = Color.Yellow
        Else
            lbl_DSW_IDPLC.ForeColor = Color.GreenYellow

        End If
        lbl_DSW_IDPLC.Text = CStr(txt_DSW_IDPLC.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    Private Sub txt_DSW_IDATE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_IDATE.Leave
        ' The colour depends only on what IsInvalidHijriDate returns. Length plays no part in it for
        ' date fields, and the label text is rewritten after the colour is set.
        If Not IsInvalidHijriDate(txt_DSW_IDATE.Text) Then
            lbl_DSW_IDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_IDATE.ForeColor = Color.Red

        End If
        ' The split happens after the colour is set, so a label without a slash fails only after
        ' its colour has already changed.
        STATEfIELD = lbl_DSW_IDATE.Text.Split("/")
        lbl_DSW_IDATE.Text = CStr(txt_DSW_IDATE.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Date fields are coloured Red, not Yellow, when IsInvalidHijriDate reports a bad value.
    ''' </summary>
    Private Sub txt_DSW_BDATE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_BDATE.Leave
        If Not IsInvalidHijriDate(txt_DSW_BDATE.Text) Then
            lbl_DSW_BDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_BDATE.ForeColor = Color.Red

        End If
        STATEfIELD = lbl_DSW_BDATE.Text.Split("/")
        lbl_DSW_BDATE.Text = CStr(txt_DSW_BDATE.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same length test as the name fields. Nothing here limits which values are entered.
    ''' </summary>
    Private Sub txt_DSW_SEX_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_SEX.Leave
        STATEfIELD = lbl_DSW_SEX.Text.Split("/")
        If win2dos(txt_DSW_SEX.Text, txt_DSW_SEX.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_SEX.ForeColor = Color.Yellow
        Else
            lbl_DSW_SEX.ForeColor = Color.GreenYellow

        End If
        lbl_DSW_SEX.Text = CStr(txt_DSW_SEX.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same length test and count refresh.
    ''' </summary>
    Private Sub txt_DSW_NAT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_NAT.Leave
        STATEfIELD = lbl_DSW_NAT.Text.Split("/")
        If win2dos(txt_DSW_NAT.Text, txt_DSW_NAT.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_NAT.ForeColor = Color.Yellow
        Else
            lbl_DSW_NAT.ForeColor = Color.GreenYellow

        End If
        lbl_DSW_NAT.Text = CStr(txt_DSW_NAT.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same length test and count refresh.
    ''' </summary>
    Private Sub txt_DSW_OCP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_OCP.Leave
        STATEfIELD = lbl_DSW_OCP.Text.Split("/")
        If win2dos(txt_DSW_OCP.Text, txt_DSW_OCP.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_OCP.ForeColor = Color.Yellow
        Else
            lbl_DSW_OCP.ForeColor = Color.GreenYellow

        End If
        lbl_DSW_OCP.Text = CStr(txt_DSW_OCP.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same date check as the issue and birth dates.
    ''' </summary>
    Private Sub txt_DSW_SDATE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_SDATE.Leave
        If Not IsInvalidHijriDate(txt_DSW_SDATE.Text) Then
            lbl_DSW_SDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_SDATE.ForeColor = Color.Red

        End If
        STATEfIELD = lbl_DSW_SDATE.Text.Split("/")
        lbl_DSW_SDATE.Text = CStr(txt_DSW_SDATE.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Same date check, colouring only lbl_DSW_EDATE.
    ''' </summary>
    Private Sub txt_DSW_EDATE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_DSW_EDATE.Leave
        If Not IsInvalidHijriDate(txt_DSW_EDATE.Text) Then
            lbl_DSW_EDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_EDATE.ForeColor = Color.Red

        End If
        STATEfIELD = lbl_DSW_EDATE.Text.Split("/")
        lbl_DSW_EDATE.Text = CStr(txt_DSW_EDATE.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    Private Sub TXT_PER_NATCOD_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_PER_NATCOD.Leave


        ' Two checks run in order. IsCodeMeli first sets GreenYellow or Red.
        If IsCodeMeli(TXT_PER_NATCOD.Text) Then
            Lbl_PER_NATCOD.ForeColor = Color.GreenYellow
        Else
            Lbl_PER_NATCOD.ForeColor = Color.Red

        End If
        STATEfIELD = Lbl_PER_NATCOD.Text.Split("/")
        ' Then the length test can only turn the label Yellow, so an over-long value shows Yellow
        ' even if it passed or failed IsCodeMeli. For example, limit 10 with a 12-character
        ' converted result gives Yellow whatever IsCodeMeli said.
        If win2dos(TXT_PER_NATCOD.Text, TXT_PER_NATCOD.Text.Length).Length > Val(STATEfIELD(1)) Then
            Lbl_PER_NATCOD.ForeColor = Color.Yellow

        End If

        Lbl_PER_NATCOD.Text = CStr(TXT_PER_NATCOD.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    Private Sub lbl_DSW_SDATE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_DSW_SDATE.Leave
        If Not IsInvalidHijriDate(txt_DSW_SDATE.Text) Then
            Lbl_PER_NATCOD.ForeColor = Color.GreenYellow
        Else
            Lbl_PER_NATCOD.ForeColor = Color.Red

        End If
        STATEfIELD = lbl_DSW_SDATE.Text.Split("/")
        lbl_DSW_SDATE.Text = CStr(txt_DSW_SDATE.Text.Length) & "/" & STATEfIELD(1)
    End Sub

    ''' <summary>
    ''' Every label and SUM_ control follows the check box state in one pass, so a control added to
    ''' the form needs its own line here to be toggled.
    ''' </summary>
    Private Sub Chk_NamyeshField_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_NamyeshField.CheckedChanged
        lbl_DSW_YY.Visible = Chk_NamyeshField.Checked
        lbl_DSW_ID.Visible = Chk_NamyeshField.Checked
        lbl_DSW_MM.Visible = Chk_NamyeshField.Checked
        lbl_DSW_LISTNO.Visible = Chk_NamyeshField.Checked
        lbl_DSW_ID1.Visible = Chk_NamyeshField.Checked
        lbl_DSW_FNAME.Visible = Chk_NamyeshField.Checked
        lbl_DSW_LNAME.Visible = Chk_NamyeshField.Checked
        lbl_DSW_DNAME.Visible = Chk_NamyeshField.Checked
        lbl_DSW_IDNO.Visible = Chk_NamyeshField.Checked
        lbl_DSW_IDPLC.Visible = Chk_NamyeshField.Checked
        lbl_DSW_IDATE.Visible = Chk_NamyeshField.Checked
        lbl_DSW_BDATE.Visible = Chk_NamyeshField.Checked
        lbl_DSW_SEX.Visible = Chk_NamyeshField.Checked
        lbl_DSW_NAT.Visible = Chk_NamyeshField.Checked
        lbl_DSW_OCP.Visible = Chk_NamyeshField.Checked
        lbl_DSW_SDATE.Visible = Chk_NamyeshField.Checked
        lbl_DSW_EDATE.Visible = Chk_NamyeshField.Checked
        Lbl_PER_NATCOD.Visible = Chk_NamyeshField.Checked
        SUM_DSW_BIME.Visible = Chk_NamyeshField.Checked
        SUM_DSW_TOTL.Visible = Chk_NamyeshField.Checked
        SUM_DSW_MASH.Visible = Chk_NamyeshField.Checked
        SUM_DSW_MAH.Visible = Chk_NamyeshField.Checked
        SUM_DSW_MAZ.Visible = Chk_NamyeshField.Checked
        SUM_DSW_ROOZ.Visible = Chk_NamyeshField.Checked
        SUM_DSW_DD.Visible = Chk_NamyeshField.Checked
        ' disp_contrl runs only when the box is checked, after the controls are made visible.
        ' Unchecking only hides them.
        If Chk_NamyeshField.Checked Then
            Call disp_contrl()
        End If
    End Sub


End Class
