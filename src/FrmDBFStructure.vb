Imports System.Runtime.InteropServices

Public Class FrmDBFStructure

    Public ArLFieldName() As System.Collections.ArrayList
    Public fsturu() As String
    Private Sub FrmDBFStructure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Pack:=1 with Sequential layout maps the members byte for byte with no padding, 32 bytes in
    ''' all. PtrToStructure maps by position, so reordering or resizing any member shifts every
    ''' later value.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=1)> _
Private Structure DBFHeader
        ''' <summary>
        ''' File format version. Have nothing (or not enough info)
        ''' about this.
        ''' </summary>
        Public version As Byte

        ''' <summary>
        ''' Contains the year the database file was last updated.
        ''' </summary>
        Public updateYear As Byte

        ''' <summary>
        ''' Contains the month the database file was last updated.
        ''' </summary>
        Public updateMonth As Byte

        ''' <summary>
        ''' Contains the day the database file was last updated.
        ''' </summary>
        Public updateDay As Byte

        ''' <summary>
        ''' Is a long (32-bit) integer with the number of records 
        ''' in the database.
        ''' </summary>
        Public numRecords As Integer

        ''' <summary>
        ''' Is a short (16-bit) integer which contains the total 
        ''' number of bytes in the header.
        ''' </summary>
        Public headerLen As Short

        ''' <summary>
        ''' Contains the size in bytes of each record.
        ''' </summary>
        Public recordLen As Short

        ''' <summary>
        ''' Two bytes of reserved space. Usually filled with zeros.
        ''' </summary>
        Public reserved1 As Short

        ''' <summary>
        ''' Flag indicating an incomplete transaction. Simply replace 
        ''' with zeros and ignore it.
        ''' </summary>
        Public incompleteTrans As Byte

        ''' <summary>
        ''' xBase uses this flag to store whether the table is encrypted. 
        ''' Replace it with zeros and ignore it.
        ''' </summary>
        Public encryptionFlag As Byte

        ''' <summary>
        ''' Thsi is a 4(four) byte field filled with zeros.
        ''' 1-4 Reserved for multi-user files (dBase).
        ''' </summary>
        Public reserved2 As Integer

        ''' <summary>
        ''' Reserved for multi-user files. These eight bytes are 
        ''' usually left as zeros.
        ''' </summary>
        Public reserved3 As Long

        ''' <summary>
        ''' Flag indicating the existence of the Production Index 
        ''' file. Always replace this with zeros.
        ''' </summary>
        Public MDX As Byte

        ''' <summary>
        ''' Contains a code page mark.
        ''' </summary>
        Public language As Byte

        ''' <summary>
        ''' Two bytes of reserved space. Usually filled with zeros.
        ''' </summary>
        Public reserved4 As Short
    End Structure

    ''' <summary>
    ''' Represents one field in DBF file.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=1)> _
Private Structure FieldDescriptor
        ''' <summary>
        ''' A 11-byte field name (in ASCII), terminated by 0 bytes if 
        ''' less than 11 bytes. dBase III allows long filenames with 
        ''' no extension. No other version does this.
        ''' 1-11 Field name with a maximum of 10 characters. 
        ''' If less than 10, it is padded with null characters (0x00).
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=11)> _
        Public fieldName As String

        ''' <summary>
        ''' One character field descriptor.
        ''' 12 Field type (uppercase ASCII character).
        ''' </summary>
        Public fieldType As Char

        ''' <summary>
        ''' Field data address (4 bytes long)
        ''' 13-16 Displacement of field in record.
        ''' </summary>
        Public address As Integer

        ''' <summary>
        ''' Length of field in bytes.
        ''' Since some versions of dBase ignore this byte, you can 
        ''' use some kind of a work-around to get greater field 
        ''' lengths than 255 characters. For character fields, combine this 
        ''' byte with the decimal count byte to form an unsigned 
        ''' integer.
        ''' 17 Field length in bytes.
        ''' </summary>
        Public fieldLen As Byte

        ''' <summary>
        ''' Decimal (number of digits after the decimal point).
        ''' For character fields, it's fieldLen high byte, which is 
        ''' almost always 0.
        ''' 18 Field decimal count in binary.
        ''' </summary>
        Public count As Byte

        ''' <summary>
        ''' 2 bytes (usually zero - 19-20 is reserved for multi-user 
        ''' dBASE)
        ''' </summary>
        Public reserved1 As Short

        ''' <summary>
        ''' Work area ID (dBase Six only - otherwise 0)
        ''' </summary>
        Public workArea As Byte

        ''' <summary>
        ''' reserved2 (usually zero 21-22 is reserved for multi-user 
        ''' dBASE)
        ''' </summary>
        Public reserved2 As Short

        ''' <summary>
        ''' Flag used in SET FIELDS (dBASE III and later)
        ''' </summary>
        Public flag As Byte

        ''' <summary>
        ''' Multiple bytes (usually zero - 25-31 is reserved for 
        ''' multi-user dBASE)
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> _
        Public reserved3() As Byte

        ''' <summary>
        ''' Production index flag.
        ''' </summary>
        Public indexFlag As Byte
    End Structure


    ''' <summary>
    ''' Reads a DBF file into a DataTable of its live records and, as a side effect, refills the
    ''' DBF_Header and DBF_Structure tables of DS_DBFStructure1 for display. Read and parse errors
    ''' reach the caller.
    ''' </summary>
    Public Function ReadDBF(ByVal dbfFile As String) As DataTable
        DS_DBFStructure1.DBF_Structure.Clear()

        Dim ticksAtStart As Long = DateTime.Now.Ticks

        Dim data As DataTable

        'Create empty table
        data = New DataTable

        'Check if file exists and return empty datatable if not
        If (Not IO.File.Exists(dbfFile)) Then
            ' A missing file yields a table with no columns. DBF_Structure is already cleared, but
            ' DBF_Header keeps the previous file's rows, since it is cleared only after the file
            ' opens.
            Return data
        End If

        'Prepare variables for use
        Dim fstream As IO.BinaryReader = Nothing
        Try
            'Read data from DBF file
            fstream = New IO.BinaryReader(IO.File.OpenRead(dbfFile))

            ' Read in the whole header.
            Dim bytes() As Byte = fstream.ReadBytes(Runtime.InteropServices.Marshal.SizeOf(GetType(DBFHeader)))
            ' The byte array is pinned so its address stays fixed while PtrToStructure copies from
            ' it; the handle is freed as soon as the copy exists.
            Dim gch As Runtime.InteropServices.GCHandle = Runtime.InteropServices.GCHandle.Alloc(bytes, Runtime.InteropServices.GCHandleType.Pinned)
            Dim header As DBFHeader = CType(Runtime.InteropServices.Marshal.PtrToStructure(gch.AddrOfPinnedObject(), GetType(DBFHeader)), DBFHeader)
            gch.Free()

            DS_DBFStructure1.DBF_Header.Clear()

            Dim dataheader As DataRow
            ' Header values are listed raw; updateYear is the stored byte, not a four-digit year.
            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "version"
            dataheader("Value") = header.version.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "updateYear"
            dataheader("Value") = header.updateYear.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "updateDay"
            dataheader("Value") = header.updateDay.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "updateMonth ="
            dataheader("Value") = header.updateMonth.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "numRecords ="
            dataheader("Value") = header.numRecords.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "headerLen"
            dataheader("Value") = header.headerLen.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "recordLen"
            dataheader("Value") = header.recordLen.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "reserved1"
            dataheader("Value") = header.reserved1.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "incompleteTrans"
            dataheader("Value") = header.incompleteTrans.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "encryptionFlag"
            dataheader("Value") = header.encryptionFlag.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "reserved2"
            dataheader("Value") = header.reserved2.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "reserved3"
            dataheader("Value") = header.reserved3.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "MDX"
            dataheader("Value") = header.MDX.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "language"
            dataheader("Value") = header.language.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow
            dataheader("Name") = "reserved4"
            dataheader("Value") = header.reserved4.ToString
            DS_DBFStructure1.Tables("DBF_Header").Rows.Add(dataheader)

            dataheader = DS_DBFStructure1.Tables("DBF_Header").NewRow

            'Read field descriptors
            Dim fields As New ArrayList
            While (fstream.PeekChar <> 13)
                ' Each descriptor is one FieldDescriptor-sized block; under the default Ansi
                ' layout the Char and the 11-character name marshal as single bytes, giving 32
                ' bytes. The loop stops when the next byte is 13, the terminator after the last
                ' descriptor.
                bytes = fstream.ReadBytes(Runtime.InteropServices.Marshal.SizeOf(GetType(FieldDescriptor)))
                gch = Runtime.InteropServices.GCHandle.Alloc(bytes, Runtime.InteropServices.GCHandleType.Pinned)
                fields.Add(CType(Runtime.InteropServices.Marshal.PtrToStructure(gch.AddrOfPinnedObject(), GetType(FieldDescriptor)), FieldDescriptor))
                gch.Free()
            End While

            'Jump to first record
            CType(fstream.BaseStream, IO.FileStream).Seek(header.headerLen + 1, IO.SeekOrigin.Begin)

            'Read first record into byterray
            bytes = fstream.ReadBytes(header.recordLen)

            'Move reader to record
            Dim drd As New IO.BinaryReader(New IO.MemoryStream(bytes))

            Dim Data_Item As DataRow

            'Create columns for datatable
            Dim col As DataColumn = Nothing
            Dim i As Integer = 0
            Dim X As Integer = 0
            Dim fsturu(fields.Count + 1, 4) As String
            ' drd holds the first record past its deletion byte, because of the seek to headerLen
            ' + 1, so reading fieldLen bytes per descriptor walks that record's fields in order.
            ' Its text is only a sample: a numeric field whose first value contains "." gets a
            ' Decimal column and Decimal "2", otherwise a Double column and "0", and that choice
            ' holds for every later record.
            For Each field As FieldDescriptor In fields
                'Get string for column
                Dim strfield As String = System.Text.Encoding.ASCII.GetString(drd.ReadBytes(field.fieldLen))

                'Add new row
                Data_Item = DS_DBFStructure1.Tables("DBF_Structure").NewRow

                'Add data
                Data_Item("Name") = field.fieldName.ToString

                Data_Item("Type") = field.fieldType.ToString
                Data_Item("Size") = field.fieldLen.ToString
                ' "Adress" and the other names must match the typed dataset's columns exactly; the
                ' indexer throws ArgumentException for an unknown name.
                Data_Item("Adress") = field.address.ToString
                If field.fieldType = "C" Then
                    ' Only character fields start out selected.
                    Data_Item("Select") = True
                Else
                    Data_Item("Select") = False
                End If

                If field.fieldType = "N" And strfield.IndexOf(".") > -1 Then
                    Data_Item("Decimal") = "2"
                Else
                    Data_Item("Decimal") = "0"
                End If
                DS_DBFStructure1.Tables("DBF_Structure").Rows.Add(Data_Item)

                ' These six cases must match the cases in the record loop. Each field name becomes
                ' a column name, so two fields with the same name make Columns.Add throw.
                Select Case field.fieldType
                    Case "N"c
                        'Numeric, check for decimal point
                        If (strfield.IndexOf(".") > -1) Then
                            col = New DataColumn(field.fieldName, GetType(Decimal))
                        Else
                            col = New DataColumn(field.fieldName, GetType(Double))
                        End If
                    Case "C"c
                        'String
                        col = New DataColumn(field.fieldName, GetType(String))
                    Case "T"c
                        'DateTime
                        col = New DataColumn(field.fieldName, GetType(DateTime))
                    Case "D"c
                        'Date
                        col = New DataColumn(field.fieldName, GetType(DateTime))
                    Case "L"c
                        'Boolean, but will be treated later as this type doesn't have a double state
                        col = New DataColumn(field.fieldName, GetType(Boolean))
                    Case "F"c
                        'Float
                        col = New DataColumn(field.fieldName, GetType(Double))
                    Case Else
                        'No column for this field, as the record loop skips it
                        Continue For
                End Select

                'Add column to datatable
                data.Columns.Add(col)
            Next

            'Jump to first record
            CType(fstream.BaseStream, IO.FileStream).Seek(header.headerLen, IO.SeekOrigin.Begin)

            'Prepare variables
            Dim deleted As Boolean
            Dim strValue As String
            Dim currentField As Integer
            Dim tmpDay, tmpMonth, tmpYear As String
            Dim tmpDate As DateTime
            Dim milliSeconds, days As Long
            Dim tmpFloat As Double

            'Create records
            For recordIndex As Integer = 0 To header.numRecords - 1
                'Read next record into bytearray
                bytes = fstream.ReadBytes(header.recordLen)

                'Move reader to record
                drd = New IO.BinaryReader(New IO.MemoryStream(bytes))

                'Check if record is deleted
                If (drd.ReadChar() = "*"c) Then
                    ' Every record starts with one flag byte, and "*" marks it deleted.
                    deleted = True
                Else
                    deleted = False
                End If
                ' Deleted records are dropped, so the returned table can hold fewer rows than
                ' header.numRecords.
                If deleted Then Continue For

                'Get data for each field
                currentField = 0
                Dim row As DataRow = data.NewRow
                For Each field As FieldDescriptor In fields
                    'Get datatype for column
                    Select Case field.fieldType
                        ' Values failing IsNumber, including blank fields, are stored as 0.
                        ' Padding spaces are left to Parse, which accepts leading and trailing
                        ' white space.
                        Case "N"c
                            'Numeric, check for decimal point
                            strValue = System.Text.Encoding.ASCII.GetString(drd.ReadBytes(field.fieldLen))

                            'Test for valid input
                            If IsNumber(strValue) Then
                                'True, convert to numeric value
                                If (strValue.IndexOf(".") > -1) Then
                                    row(currentField) = Decimal.Parse(strValue, Globalization.CultureInfo.InvariantCulture)
                                Else
                                    row(currentField) = Double.Parse(strValue, Globalization.CultureInfo.InvariantCulture)
                                End If
                            Else
                                'Invalid data -> use default value (zero)
                                row(currentField) = 0
                            End If
                        ' Character data is decoded with the system ANSI code page rather than
                        ' ASCII, and the fixed-width padding spaces stay in the value.
                        Case "C"c
                            'String
                            row(currentField) = System.Text.Encoding.Default.GetString(drd.ReadBytes(field.fieldLen))
                        Case "T"c
                            'DateTime
                            days = drd.ReadInt32()
                            ' Time fields are two Int32 values, a Julian day number and then
                            ' milliseconds since midnight. Multiplying by 10000 turns milliseconds
                            ' into ticks, e.g. 3,600,000 ms gives 36,000,000,000 ticks, one hour.
                            ' These eight bytes are read whatever fieldLen says.
                            milliSeconds = drd.ReadInt32() * 10000L

                            'Calculate date and add milliseconds; a blank field (day 0) stays DBNull
                            If days > 0 Then row(currentField) = JulianToDateTime(days).AddTicks(milliSeconds)
                        Case "D"c
                            'Date
                            tmpYear = System.Text.Encoding.ASCII.GetString(drd.ReadBytes(4))
                            tmpMonth = System.Text.Encoding.ASCII.GetString(drd.ReadBytes(2))
                            tmpDay = System.Text.Encoding.ASCII.GetString(drd.ReadBytes(2))

                            'Check for a blank date
                            row(currentField) = DBNull.Value

                            ' Date fields are eight ASCII characters, YYYYMMDD. The value stays
                            ' DBNull when any part is not numeric, as with an all-space blank
                            ' date, when the year is 1900 or less, or when Integer.Parse or the
                            ' DateTime constructor throws, e.g. on month 13. The empty Catch keeps
                            ' such values from failing the load.
                            Try
                                'Some tables have invalid "blank" date values (0/0/0000
                                'This is often ok for Visual FoxPro but not for VB.NET
                                'DateTime type
                                If IsNumber(tmpYear) AndAlso IsNumber(tmpMonth) AndAlso IsNumber(tmpDay) AndAlso _
                                    Integer.Parse(tmpYear) > 1900 Then
                                    tmpDate = New DateTime(Integer.Parse(tmpYear), Integer.Parse(tmpMonth), Integer.Parse(tmpDay))
                                    row(currentField) = tmpDate
                                End If
                            Catch
                            End Try
                        ' "T", "t", "Y" and "y" count as true; any other byte, such as "N", "F" or
                        ' "?", is stored as False.
                        Case "L"c
                            'Boolean
                            If "TtYy".Contains(drd.ReadChar()) Then
                                row(currentField) = True
                            Else
                                row(currentField) = False
                            End If
                        Case "F"c
                            'Float
                            strValue = System.Text.Encoding.ASCII.GetString(drd.ReadBytes(field.fieldLen))

                            'Test for valid input
                            If IsNumber(strValue) Then
                                'Convert to double value
                                row(currentField) = Double.Parse(strValue, Globalization.CultureInfo.InvariantCulture)
                            Else
                                'Invalid data -> use default value (zero)
                                row(currentField) = 0.0F
                            End If
                        ' Continue For skips the increment below, so currentField counts only the
                        ' handled types and stays in step with the columns created for them.
                        Case Else
                            'skip this field
                            drd.ReadBytes(field.fieldLen)
                            Continue For
                    End Select

                    'Increment field counter
                    currentField += 1
                Next

                'Close record reader
                drd.Close()

                'Add record to table
                data.Rows.Add(row)


            Next

            'Time used to read file
            Dim ticksAtStop As Long = DateTime.Now.Ticks
            Dim ticksUsed As Long = ticksAtStop - ticksAtStart

        Catch
            Throw

        Finally
            ' Closing the BinaryReader also closes the FileStream it wraps, on success or failure.
            If (Not fstream Is Nothing) Then fstream.Close()
        End Try

        'Return datatable
        Return data
    End Function
    ''' <summary>
    ''' Accepts only digits, "." and spaces, needing at least one digit and at most one dot. "
    ''' 12.50" and "7" pass; an empty or all-space string fails, and so does any sign or exponent,
    ''' so "-3" counts as invalid. A Nothing argument throws at ToCharArray.
    ''' </summary>
    Public Function IsNumber(ByVal numberString As String) As Boolean
        Dim asciiValue As Integer
        Dim numberChars As Integer
        Dim dotChars As Integer
        Dim spaceChars As Integer
        Dim chars() As Char = numberString.ToCharArray

        'Prepare variables
        numberChars = 0
        dotChars = 0
        spaceChars = 0

        'Examine characters
        For Each c As Char In chars
            asciiValue = Asc(c)

            If (asciiValue >= Asc("0"c) AndAlso asciiValue <= Asc("9"c)) Then
                numberChars += 1
            ElseIf (asciiValue = Asc("."c)) Then
                dotChars += 1
            ElseIf (asciiValue = Asc(" "c)) Then
                spaceChars += 1
            Else
                Return False
            End If
        Next

        'Perform some checks
        If (numberChars > 0 AndAlso dotChars < 2) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Converts a Julian day number to a Gregorian calendar date with integer arithmetic, done in
    ''' Double with Math.Floor standing in for integer division. The time of day is always midnight,
    ''' and a day number whose result falls outside years 1 to 9999 makes the DateTime constructor
    ''' throw.
    ''' </summary>
    Private Function JulianToDateTime(ByVal lJDN As Long) As DateTime
        Dim jdn As Double = Convert.ToDouble(lJDN)

        Dim j As Double = jdn + 68569.0R
        Dim c As Double = Math.Floor(4.0R * j / 146097.0R)
        j = j - Math.Floor((146097.0R * c + 3.0R) / 4.0R)

        Dim i As Double = Math.Floor(4000.0R * (j + 1.0R) / 1461001.0R)
        j = j - Math.Floor(1461.0R * i / 4.0R) + 31.0R

        Dim m As Double = Math.Floor(80.0R * j / 2447.0R)
        Dim d As Double = j - Math.Floor(2447.0R * m / 80.0R)
        j = Math.Floor(m / 11.0R)
        Dim mo As Double = m + 2.0R - 12.0R * j
        Dim y As Double = 100.0R * (c - 49.0R) + i + j

        Return New DateTime(Convert.ToInt32(y), Convert.ToInt32(mo), Convert.ToInt32(d))
    End Function


    ''' <summary>
    ''' Clears the structure table and leaves one row whose Name, Type, Size and Decimal are empty
    ''' strings.
    ''' </summary>
    Private Sub s()

        DS_DBFStructure1.DBF_Structure.Clear()

        'Add new row
        Dim Data_Item As DataRow
        Data_Item = DS_DBFStructure1.Tables("DBF_Structure").NewRow

        'Add data
        Data_Item("Name") = ""
        Data_Item("Type") = ""
        Data_Item("Size") = ""
        Data_Item("Decimal") = ""

        DS_DBFStructure1.Tables("DBF_Structure").Rows.Add(Data_Item)

    End Sub

End Class
