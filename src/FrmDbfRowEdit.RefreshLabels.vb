' Keeps the counter labels beside the row editor's text boxes in step with what is typed: each
' label holds "count/limit", and only the count before the slash is rewritten while the limit
' after it is kept. The single method, disp_contrl, walks the fields in a fixed order and reuses
' the shared STATEfIELD array as scratch space for each label's split text. Name-like fields are
' colored by comparing their win2dos-converted length with the limit. Date fields are colored by
' IsInvalidHijriDate. The national code field first takes its color from IsCodeMeli and then can
' be overridden by the length check.
Imports System.Drawing.Printing
Imports System.Drawing.Graphics
Imports DataGridViewPrinter
Partial Public Class FrmDbfRowEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each label must already contain a slash, since STATEfIELD(1) is read for every field and a
    ''' label without one raises IndexOutOfRangeException. STATEfIELD is overwritten before each
    ''' use, so nothing carries over from one field to the next.
    ''' </summary>
    Private Sub disp_contrl()
        ' With label "3/10" and text "Hello", the split gives {"3","10"} and the label becomes
        ' "5/10". With "3/10/x" only "10" is kept, so "/x" is lost.
        STATEfIELD = lbl_DSW_ID.Text.Split("/")
        ' The ID, YY, MM, LISTNO and ID1 labels get only their count refreshed and keep whatever
        ' color they already had.
        lbl_DSW_ID.Text = txt_DSW_ID.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_YY.Text.Split("/")
        lbl_DSW_YY.Text = txt_DSW_YY.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_MM.Text.Split("/")
        lbl_DSW_MM.Text = txt_DSW_MM.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_LISTNO.Text.Split("/")
        lbl_DSW_LISTNO.Text = txt_DSW_LISTNO.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_ID1.Text.Split("/")
        lbl_DSW_ID1.Text = txt_DSW_ID1.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_FNAME.Text.Split("/")
        ' The length after win2dos is tested, not the typed length. Val reads the number after
        ' the slash and gives 0 when that part is empty or not numeric, so any non-empty converted
        ' text then turns the label yellow.
        If win2dos(txt_DSW_FNAME.Text, txt_DSW_FNAME.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_FNAME.ForeColor = Color.Yellow
        Else
            lbl_DSW_FNAME.ForeColor = Color.GreenYellow
        End If
        ' The label text is rewritten after the check, keeping the limit after the slash.
        lbl_DSW_FNAME.Text = txt_DSW_FNAME.Text.Length.ToString & "/" & STATEfIELD(1)

        ' LNAME, DNAME, IDNO and IDPLC follow the same steps as FNAME: Yellow when the converted
        ' text is longer than the limit, otherwise GreenYellow.
        STATEfIELD = lbl_DSW_LNAME.Text.Split("/")
        If win2dos(txt_DSW_LNAME.Text, txt_DSW_LNAME.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_LNAME.ForeColor = Color.Yellow
        Else
            lbl_DSW_LNAME.ForeColor = Color.GreenYellow
        End If
        lbl_DSW_LNAME.Text = txt_DSW_LNAME.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_DNAME.Text.Split("/")
        If win2dos(txt_DSW_DNAME.Text, txt_DSW_DNAME.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_DNAME.ForeColor = Color.Yellow
        Else
            lbl_DSW_DNAME.ForeColor = Color.GreenYellow
        End If
        lbl_DSW_DNAME.Text = txt_DSW_DNAME.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_IDNO.Text.Split("/")
        If win2dos(txt_DSW_IDNO.Text, txt_DSW_IDNO.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_IDNO.ForeColor = Color.Yellow
        Else
            lbl_DSW_IDNO.ForeColor = Color.GreenYellow
        End If
        lbl_DSW_IDNO.Text = txt_DSW_IDNO.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_IDPLC.Text.Split("/")
        If win2dos(txt_DSW_IDPLC.Text, txt_DSW_IDPLC.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_IDPLC.ForeColor = Color.Yellow
        Else
            lbl_DSW_IDPLC.ForeColor = Color.GreenYellow
        End If
        lbl_DSW_IDPLC.Text = txt_DSW_IDPLC.Text.Length.ToString & "/" & STATEfIELD(1)
        ' Red is set when IsInvalidHijriDate returns True and GreenYellow when it returns False. The
        ' same rule holds for the BDATE, SDATE and EDATE fields.
        If IsInvalidHijriDate(txt_DSW_IDATE.Text) = False Then
            lbl_DSW_IDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_IDATE.ForeColor = Color.Red
        End If
        ' Date colors depend only on the text box, so setting the color before splitting the label
        ' does not change the result.
        STATEfIELD = lbl_DSW_IDATE.Text.Split("/")
        lbl_DSW_IDATE.Text = txt_DSW_IDATE.Text.Length.ToString & "/" & STATEfIELD(1)
        '************* BDATE ******************
        If IsInvalidHijriDate(txt_DSW_BDATE.Text) = False Then
            lbl_DSW_BDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_BDATE.ForeColor = Color.Red
        End If
        STATEfIELD = lbl_DSW_BDATE.Text.Split("/")
        lbl_DSW_BDATE.Text = txt_DSW_BDATE.Text.Length.ToString & "/" & STATEfIELD(1)
        ' SEX, NAT and OCP use the same length rule as the name fields.
        STATEfIELD = lbl_DSW_SEX.Text.Split("/")
        If win2dos(txt_DSW_SEX.Text, txt_DSW_SEX.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_SEX.ForeColor = Color.Yellow
        Else
            lbl_DSW_SEX.ForeColor = Color.GreenYellow
        End If
        lbl_DSW_SEX.Text = txt_DSW_SEX.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_NAT.Text.Split("/")
        If win2dos(txt_DSW_NAT.Text, txt_DSW_NAT.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_NAT.ForeColor = Color.Yellow
        Else
            lbl_DSW_NAT.ForeColor = Color.GreenYellow
        End If
        lbl_DSW_NAT.Text = txt_DSW_NAT.Text.Length.ToString & "/" & STATEfIELD(1)
        STATEfIELD = lbl_DSW_OCP.Text.Split("/")
        If win2dos(txt_DSW_OCP.Text, txt_DSW_OCP.Text.Length).Length > Val(STATEfIELD(1)) Then
            lbl_DSW_OCP.ForeColor = Color.Yellow
        Else
            lbl_DSW_OCP.ForeColor = Color.GreenYellow
        End If
        lbl_DSW_OCP.Text = txt_DSW_OCP.Text.Length.ToString & "/" & STATEfIELD(1)
        '*******************SDATE ******************
        If IsInvalidHijriDate(txt_DSW_SDATE.Text) = False Then
            lbl_DSW_SDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_SDATE.ForeColor = Color.Red
        End If
        STATEfIELD = lbl_DSW_SDATE.Text.Split("/")
        lbl_DSW_SDATE.Text = txt_DSW_SDATE.Text.Length.ToString & "/" & STATEfIELD(1)
        '*******************EDATE ******************
        If IsInvalidHijriDate(txt_DSW_EDATE.Text) = False Then
            lbl_DSW_EDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_EDATE.ForeColor = Color.Red
        End If
        STATEfIELD = lbl_DSW_EDATE.Text.Split("/")
        lbl_DSW_EDATE.Text = txt_DSW_EDATE.Text.Length.ToString & "/" & STATEfIELD(1)

        '**********************PER_NATCOD****************
        If IsCodeMeli(TXT_PER_NATCOD.Text) = True Then
            Lbl_PER_NATCOD.ForeColor = Color.GreenYellow
        Else
            Lbl_PER_NATCOD.ForeColor = Color.Red
        End If
        STATEfIELD = Lbl_PER_NATCOD.Text.Split("/")
        ' As with the other fields, the count written to the label is the typed length, while this
        ' test uses the converted length, so the two numbers can differ.
        If win2dos(TXT_PER_NATCOD.Text, TXT_PER_NATCOD.Text.Length).Length > Val(STATEfIELD(1)) Then
            Lbl_PER_NATCOD.ForeColor = Color.Yellow
        End If
        Lbl_PER_NATCOD.Text = TXT_PER_NATCOD.Text.Length.ToString & "/" & STATEfIELD(1)


        ' The SDATE color and count are set again from the same text box, giving the same result
        ' as the SDATE steps above.
        If IsInvalidHijriDate(txt_DSW_SDATE.Text) = False Then
            lbl_DSW_SDATE.ForeColor = Color.GreenYellow
        Else
            lbl_DSW_SDATE.ForeColor = Color.Red
        End If
        STATEfIELD = lbl_DSW_SDATE.Text.Split("/")

        lbl_DSW_SDATE.Text = txt_DSW_SDATE.Text.Length.ToString & "/" & STATEfIELD(1)
    End Sub
End Class
