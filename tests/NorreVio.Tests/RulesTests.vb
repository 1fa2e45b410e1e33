Imports NorreVio

Public Class RulesTests

    <Fact>
    Public Sub NationalCodeNeedsTenDigitsWithTheWeightedCheckDigit()
        ' A correct tenth digit is expected to pass and the same code with that digit changed to
        ' fail; ten equal digits and a nine-digit string are rejected too.
        Assert.True(Converter.IsCodeMeli("0012345679"))
        Assert.True(Converter.IsCodeMeli("0100000101"))
        Assert.False(Converter.IsCodeMeli("0012345670"))
        Assert.False(Converter.IsCodeMeli("3333333333"))
        Assert.False(Converter.IsCodeMeli("012345679"))
    End Sub

    <Fact>
    Public Sub HijriDateIsTrueForEveryWrongDate()
        ' Dates are yy/mm/dd: the first six months accept day 31 and later months stop at 30,
        ' while month 13, day 00, a string without slashes and an empty string all count as
        ' invalid.
        Assert.False(Converter.IsInvalidHijriDate("02/06/31"))
        Assert.False(Converter.IsInvalidHijriDate("02/12/30"))
        Assert.True(Converter.IsInvalidHijriDate("02/07/31"))
        Assert.True(Converter.IsInvalidHijriDate("02/13/01"))
        Assert.True(Converter.IsInvalidHijriDate("02/05/00"))
        Assert.True(Converter.IsInvalidHijriDate("020510"))
        Assert.True(Converter.IsInvalidHijriDate(""))
    End Sub

    <Fact>
    Public Sub DosTextTurnsIntoWindowsTextAndBackRightAligned()
        ' The DOS tables are shared, so filling them with an identity map makes the conversions
        ' below independent of the table the program loads at start.
        For n As Integer = 1 To 255
            Converter.FoxDicCod(n) = n.ToString
            Converter.FoxDicStr(n) = Chr(n)
        Next
        Dim dos As String = Converter.win2dos("علی رضا", 12)
        Assert.Equal(12, dos.Length)
        ' The round trip returns the Arabic yeh in place of the Persian one, and Trim removes the
        ' padding that filled the text out to 12 characters.
        Assert.Equal("علي رضا", Converter.Dos2win(dos).Trim)
        Assert.Equal(Space(5), Converter.win2dos("  ", 5))
        Assert.Equal("2014", Converter.Dos2win(Chr(132) & Chr(129) & Chr(128) & Chr(130)))
        ' Lam-alef and hamza keep their DOS codes (242, 143) in the ANSI code page.
        Assert.Equal({242, 143}, Converter.win2dos("ءلا", 2).Select(Function(c) Asc(c)))
        ' A letter before a digit or a bracket takes the shape it has at the end of the text.
        Assert.Equal(Converter.win2dos("حسن", 3)(0), Converter.win2dos("حسن1", 4)(1))
        Assert.Equal(Converter.win2dos("رضا", 3)(0), Converter.win2dos("رضا)", 4)(1))
        Assert.Equal("cba", Converter.f_sis("abc"))
    End Sub

    <Fact>
    Public Sub TrimERemovesMarksAndFoldsLetterVariants()
        ' Vowel marks, the Arabic comma and guillemets are dropped, Arabic yeh and kaf become the
        ' Persian letters, alef forms become plain alef and teh marbuta becomes heh.
        Assert.Equal("علی کاظم", Converter.TrimE("عَلِيّ، «كاظم»"))
        Assert.Equal("اامه", Converter.TrimE("آأمة"))
    End Sub

    <Fact>
    Public Sub DbaseFieldsOfEveryTypeAreReadAndDeletedRecordsSkipped()
        Dim reader As New FrmDBFStructure
        ' A leading space and one decimal point are accepted; a minus sign, a blank string and a
        ' second point are not.
        Assert.True(reader.IsNumber(" 12.50"))
        Assert.False(reader.IsNumber("-3"))
        Assert.False(reader.IsNumber("   "))
        Assert.False(reader.IsNumber("1.2.3"))

        Dim table As DataTable = reader.ReadDBF("TYPES.DBF")
        Assert.Equal(2, table.Rows.Count)
        Assert.Equal(New DateTime(2000, 1, 1, 1, 0, 0), table.Rows(0)("WHEN"))
        Assert.Equal(New DateTime(2024, 12, 31), table.Rows(1)("WHEN"))
        Assert.Equal(New DateTime(1980, 5, 10), table.Rows(0)("BORN"))
        Assert.Equal(DBNull.Value, table.Rows(1)("BORN"))
        Assert.Equal(True, table.Rows(0)("OK"))
        Assert.Equal(False, table.Rows(1)("OK"))
        Assert.Equal(2.5, table.Rows(0)("RATE"))
        Assert.Equal(0.0, table.Rows(1)("RATE"))
        Assert.Equal(1234.5D, CDec(table.Rows(0)("AMOUNT")))
        Assert.Equal("2", reader.DS_DBFStructure1.DBF_Structure.Rows(4)("Decimal"))
        ' A file that does not exist gives an empty table with no columns rather than an
        ' exception.
        Assert.Equal(0, reader.ReadDBF("MISSING.DBF").Columns.Count)

        ' A field of a type with no column, here a memo before the others, is passed over with its
        ' bytes; a blank time (day number 0) is DBNull.
        Dim bytes As Byte() = File.ReadAllBytes("TYPES.DBF")
        Dim copy As String = Path.GetTempFileName()
        ' A dBASE header is 32 bytes and each 32-byte field descriptor keeps its type at byte 11,
        ' so this changes the first field's type.
        bytes(32 + 11) = Asc("M")
        File.WriteAllBytes(copy, bytes)
        Dim memo As DataTable = New FrmDBFStructure().ReadDBF(copy)
        ' There is one column fewer, yet BORN still reads correctly, so the reader steps over the
        ' skipped field's bytes instead of shifting the later fields.
        Assert.Equal(4, memo.Columns.Count)
        Assert.Equal(New DateTime(1980, 5, 10), memo.Rows(0)("BORN"))
        bytes(32 + 11) = Asc("T")
        Array.Clear(bytes, 193 + 2 * 38 + 1, 8)
        File.WriteAllBytes(copy, bytes)
        Assert.Equal(DBNull.Value, New FrmDBFStructure().ReadDBF(copy).Rows(1)("WHEN"))
        File.Delete(copy)
    End Sub
End Class
