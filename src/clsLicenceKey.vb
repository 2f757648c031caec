Option Explicit On

''' <summary>
''' Builds, stores and checks numeric base and licence keys. Each character of a 12-character
''' payload becomes its character code plus 2 (base key) or plus 4 (licence key), written in
''' decimal, which gives two digits per character for the characters these methods write. Payload
''' positions 0-5 hold ddMMyy, 6-7 a two-digit seed that ties a licence to its base key, and 8-9 the
''' user count.
''' </summary>
Public Class clsLicenceKey

#Region "Private Variables"

    ''' <summary>
    ''' Held decrypted in memory; SaveBaseKey and GetData pass it through Scramble on the way to and
    ''' from the licencekey table.
    ''' </summary>
    Private mvarBaseKey As String
    Private mvarLicenceKey As String
    Private Scramble As Encryption
    ''' <summary>
    ''' Connection string used by GetData and by the three save and reset methods.
    ''' </summary>
    Private mvarConnection As String

#End Region

#Region "Constructors"

    ''' <summary>
    ''' A blank baseKey loads both keys from the database. A supplied key is decrypted only if it is
    ''' longer than 24 characters; otherwise neither key is set and both fields stay Nothing.
    ''' </summary>
    Sub New(ByVal Connection As String, Optional ByVal baseKey As String = "")

        mvarConnection = Connection
        Scramble = New Encryption
        If baseKey = "" Then
            GetData()
        Else
            If Len(baseKey) > 24 Then
                mvarBaseKey = Scramble.Decrypt(baseKey)
            End If
        End If

    End Sub

#End Region

#Region "Public Functions and Subs"

    ''' <summary>
    ''' The payload is ddMMyy one year from now, then the random seed, then Users padded to two
    ''' digits, then bitSettings in hex padded to two, which makes 12 characters when Users is below
    ''' 100 and bitSettings below 256. Each character becomes its code plus 2, so '0' becomes "50"
    ''' and 'A' becomes "67".
    ''' </summary>
    Public Function CreateBaseKey(ByVal Duration As Integer, ByVal Users As Integer, ByVal bitSettings As Integer) As String

        Dim txtReturn As String = ""
        Dim txtLicenceDate As String
        Dim txtHex As String
        Dim txt As String
        Dim cntr As Integer
        Dim cntr2 As Integer

        cntr2 = 2
        txtLicenceDate = Format(DateAdd(DateInterval.Year, 1, Now), "ddMMyy")
        txtHex = ToHex(bitSettings)
        txt = txtLicenceDate & UniqueSeed() & Users.ToString.PadLeft(2, "0") & txtHex.PadLeft(2, "0")
        For cntr = 0 To Len(txt) - 1
            txtReturn = txtReturn & Asc((txt.Substring(cntr, 1))) + 2
            cntr2 = cntr2 + 1
        Next cntr

        ' Kept only in memory; nothing is written to the table until SaveBaseKey is called.
        mvarBaseKey = txtReturn

        Return txtReturn

    End Function

    Public Function ReverseBaseKey(ByVal BaseKey As String) As String

        Dim lngCNTR As Integer
        Dim dblCntr2 As Integer
        Dim strReturn As String = ""

        dblCntr2 = 2
        ' Reads two digits at a time and subtracts 2, which undoes CreateBaseKey: "5167" gives '1'
        ' then 'A'. A trailing odd digit is ignored.
        For lngCNTR = 0 To Len(BaseKey) - 2 Step 2

            strReturn = strReturn & ChrW(Val(BaseKey.Substring(lngCNTR, 2) - 2))
            dblCntr2 = dblCntr2 + 1

        Next lngCNTR

        Return strReturn

    End Function

    Public Function CreateLicenceKey(ByVal BaseKey As String) As String

        Dim cntr As Integer
        Dim Licencekey As String = ""

        BaseKey = ReverseBaseKey(BaseKey)
        ' Inserts the check digit of the first 11 decoded characters at index 11, and the
        ' Substring that follows drops everything after it. The former character 11, the second
        ' hex digit, is therefore replaced. Each of the 12 characters is then encoded as its code
        ' plus 4, so '7' (55) becomes "59".
        BaseKey = BaseKey.Insert(11, LicenceCheckDigit(BaseKey.Substring(0, 11)))
        BaseKey = BaseKey.Substring(0, 12)

        For cntr = 0 To Len(BaseKey) - 1
            Licencekey = Licencekey & Asc(BaseKey.Substring(cntr, 1)) + 4
        Next cntr

        Return Licencekey

    End Function

    Public Function CreateLicenceKey(ByVal BaseKey As String, ByVal Users As Integer, ByVal LicenceDate As String, ByVal BitSettings As Integer)

        Dim cntr As Integer
        Dim txtCalcs As String = ""
        Dim txtData As String
        Dim txtReturn As String = ""

        txtData = CStr(BitSettings)

        ' Only the seed at positions 6-7 of the decoded base key is reused, so the pair can pass
        ' ValidateLicence. BitSettings is written in decimal, and the check digit covers the whole
        ' string before it; with a one-digit BitSettings that string is 11 characters, giving a
        ' 24-digit key.
        txtReturn = Format(LicenceDate, "ddMMyy") & ReverseBaseKey(BaseKey).Substring(6, 2) & Users.ToString.PadLeft(2, "0") & txtData.PadLeft(1, "0")
        txtReturn = txtReturn & LicenceCheckDigit(txtReturn)

        For cntr = 0 To Len(txtReturn) - 1
            txtCalcs = txtCalcs & Asc(txtReturn.Substring(cntr, 1)) + 4
        Next cntr

        Return txtCalcs

    End Function

    ''' <summary>
    ''' Mid$ is 1-based, so for an 11-character key the first loop sums 0-based indices 9, 7, 5, 3
    ''' and 1, triples that sum, and the second loop adds indices 8, 6, 4, 2 and 0; index 10 is not
    ''' read. Val turns a non-digit into 0. Right keeps one character of 10 minus the sum mod 10, so
    ''' a sum of 37 gives "3" and a sum of 40 gives "0".
    ''' </summary>
    Private Function LicenceCheckDigit(ByVal licencekey As String) As String

        Dim cntr As Integer
        Dim txtAnswer As String
        Dim intSum As Integer = 0

        'Add every other digit (from the right starting with the right-most) of key plus the next digit to the right of the last.
        'Multiply result by three.
        'Add remaining digits
        'Check digit is whatever the current number has to be added to, to get to ten
        'That is unless the result is zero in which case the checkdigit is zero!

        For cntr = Len(licencekey) - 1 To 1 Step -2
            intSum = CInt(intSum + Val(Mid$(licencekey, cntr, 1)))
        Next cntr

        intSum = CInt(3 * intSum)

        For cntr = Len(licencekey) - 2 To 1 Step -2
            intSum = CInt(intSum + Val(Mid$(licencekey, cntr, 1)))
        Next cntr

        txtAnswer = Right(CStr(10 - intSum Mod 10), 1)

        Return txtAnswer

    End Function

    ''' <summary>
    ''' Every character must be a digit, codes 48 to 57, before index 11 is compared with the check
    ''' digit of the first 11. An empty key, a mismatch or a non-digit all yield False; the first
    ''' two do so by reaching the end without a Return.
    ''' </summary>
    Private Function ValidateCheckDigit(ByVal LicenceKey As String) As Boolean

        Dim cntr As Integer
        Dim Doom As Boolean = False

        If LicenceKey <> "" Then
            For cntr = 0 To Len(LicenceKey) - 1
                If Asc(LicenceKey.Substring(cntr, 1)) < 48 Or Asc(LicenceKey.Substring(cntr, 1)) > 57 Then
                    'unacceptable Check Digit Thingme
                    Doom = True
                    Exit For
                End If
            Next cntr
            'right then
            If Not Doom Then

                'Do we need to check digit
                If LicenceKey.Substring(11, 1) = LicenceCheckDigit(LicenceKey.Substring(0, 11)) Then
                    Return True
                End If

            Else
                Return False

            End If
        End If

    End Function

    Public Function ReverseLicenceKey(ByVal LicenceKey As String) As String

        Dim cntr As Integer
        Dim txtReturn As String = ""

        ' Each two-digit pair minus 4 gives one character, so "59" gives '7'.
        For cntr = 0 To Len(LicenceKey) - 2 Step 2

            txtReturn = txtReturn & ChrW(Val(LicenceKey.Substring(cntr, 2) - 4))

        Next cntr

        Return txtReturn

    End Function

#End Region

#Region "Public Functions and Subs"

    ''' <summary>
    ''' Needs both keys nonblank and a 24-character licence key. The decoded licence must then pass
    ''' the check digit and share the seed at positions 6-7 with the decoded base key.
    ''' </summary>
    Public Overloads Function ValidateLicence(ByVal baseKey As String, ByVal LicenceKey As String) As Boolean

        Dim txtUnScrambledKey As String
        Dim txtUnScrambledBaseKey As String
        'try and be funny

        ValidateLicence = False
        If baseKey <> "" And LicenceKey <> "" Then

            'check length of LicenceKey
            If Len(LicenceKey) = 24 Then

                txtUnScrambledBaseKey = ReverseBaseKey(baseKey)
                txtUnScrambledKey = ReverseLicenceKey(LicenceKey)

                'check checkdigit
                If Me.ValidateCheckDigit(txtUnScrambledKey) Then
                    'Now that seventh character fun times
                    'do we need code to match???
                    If txtUnScrambledBaseKey.Substring(6, 2) = txtUnScrambledKey.Substring(6, 2) Then
                        'well I'm sort of impressed
                        ValidateLicence = True
                    End If
                End If
            Else
                'fooey
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Compares only the seed shared by the stored keys, with no length or check-digit test. A
    ''' field left as Nothing compares equal to "" in VB, so it also fails the nonblank test.
    ''' </summary>
    Public Overloads Function ValidateLicence() As Boolean

        Dim txtUnScrambledKey As String
        Dim txtUnScrambledBaseKey As String
        'try and be funny

        ValidateLicence = False
        If mvarBaseKey <> "" And mvarLicenceKey <> "" Then

            txtUnScrambledBaseKey = ReverseBaseKey(mvarBaseKey)
            txtUnScrambledKey = ReverseLicenceKey(mvarLicenceKey)

            If txtUnScrambledBaseKey.Substring(6, 2) = txtUnScrambledKey.Substring(6, 2) Then
                'well I'm sort of impressed
                ValidateLicence = True
            End If
        End If

    End Function

    ''' <summary>
    ''' The day difference must be positive, so this returns True only up to the day before
    ''' LicenceDate and False on that day itself. With no stored licence, LicenceDate returns Now,
    ''' whose day difference from today is 0, so the result is False.
    ''' </summary>
    Public Function checkLicenceDate() As Boolean

        'returns true for licence still valid false otherwise

        If DateDiff(DateInterval.Day, Now.Date, Me.LicenceDate) > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' An encryption error is swallowed and the key is then saved as passed. The select on
    ''' TableIndex = 1 either updates the first returned row or adds a new one. dbBuild is never
    ''' referenced, but constructing it gives da the INSERT and UPDATE commands that da.Update
    ''' needs.
    ''' </summary>
    Public Function SaveBaseKey(ByVal BaseKey As String) As Boolean

        Try
            'Encrypt BaseKey
            BaseKey = Scramble.Encrypt(BaseKey)
        Catch ex As Exception
        End Try

        Try
            Dim txtSQL As String = "Select * from licencekey where (TableIndex = 1)"

            Dim da As New SqlClient.SqlDataAdapter(txtSQL, mvarConnection)
            Dim dbBuild As New SqlClient.SqlCommandBuilder(da)
            Dim ds As New DataSet

            da.Fill(ds, "LicenceKey")

            If ds.Tables("LicenceKey").Rows.Count > 0 Then
                Dim tblRow As DataRow
                tblRow = ds.Tables("LicenceKey").Rows(0)
                'I think I'm fixing it (sic)
                tblRow("BaseKey") = BaseKey
            Else
                Dim tblRow As DataRow
                tblRow = ds.Tables("LicenceKey").NewRow
                tblRow("BaseKey") = BaseKey
                ds.Tables("LicenceKey").Rows.Add(tblRow)
            End If
            da.Update(ds, "LicenceKey")
            ' The in-memory copy is refreshed by decrypting the value just written, the same step
            ' GetData applies when it reads.
            mvarBaseKey = Scramble.Decrypt(BaseKey)
            Return True

        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Blanks BaseKey only in an existing row; when there is no row nothing is inserted, yet the
    ''' field is still cleared and True returned.
    ''' </summary>
    Public Function ResetBaseKey() As Boolean

        Try
            Dim txtSQL As String = "Select * from licencekey where (TableIndex = 1)"

            Dim da As New SqlClient.SqlDataAdapter(txtSQL, mvarConnection)
            Dim dbBuild As New SqlClient.SqlCommandBuilder(da)
            Dim ds As New DataSet

            da.Fill(ds, "LicenceKey")

            If ds.Tables("LicenceKey").Rows.Count > 0 Then
                Dim tblRow As DataRow
                tblRow = ds.Tables("LicenceKey").Rows(0)
                tblRow("basekey") = ""
            End If
            da.Update(ds, "LicenceKey")
            mvarBaseKey = ""
            Return True

        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Works like SaveBaseKey but for the LicenceKey column, leaving BaseKey in an existing row
    ''' untouched.
    ''' </summary>
    Public Function SaveLicenceKey(ByVal LicenceKey As String) As Boolean

        Try
            'Encrypt LicenceKey
            LicenceKey = Scramble.Encrypt(LicenceKey)
        Catch ex As Exception
        End Try

        Try
            Dim txtSQL As String = "Select * from licencekey where (TableIndex = 1)"

            Dim da As New SqlClient.SqlDataAdapter(txtSQL, mvarConnection)
            Dim dbBuild As New SqlClient.SqlCommandBuilder(da)
            Dim ds As New DataSet

            da.Fill(ds, "LicenceKey")

            If ds.Tables("LicenceKey").Rows.Count > 0 Then
                Dim tblRow = ds.Tables("LicenceKey").Rows(0)
                tblRow("LicenceKey") = LicenceKey
            Else
                Dim tblRow As DataRow = ds.Tables("LicenceKey").NewRow
                tblRow("LicenceKey") = LicenceKey
                ds.Tables("LicenceKey").Rows.Add(tblRow)
            End If

            da.Update(ds, "LicenceKey")

            mvarLicenceKey = Scramble.Decrypt(LicenceKey)

            Return True

        Catch ex As Exception
            Return False
        End Try


    End Function

    Public Function GetData() As Boolean

        Dim cnn As SqlClient.SqlCommand
        Dim rs As SqlClient.SqlDataReader
        Dim txtConn As String
        Dim txtSQL As String

        Try
            txtSQL = "Select * from licencekey where (TableIndex = 1)"
            txtConn = mvarConnection

            cnn = New SqlClient.SqlCommand(txtSQL, New SqlClient.SqlConnection(txtConn))
            cnn.Connection.Open()

            ' With CloseConnection, closing the reader also closes the connection that was opened
            ' on the command.
            rs = cnn.ExecuteReader(CommandBehavior.CloseConnection)

            With rs
                ' Each row read overwrites both fields, so the last row wins. A failure returns
                ' False and leaves the fields with whatever they held before.
                Do While .Read
                    mvarBaseKey = .Item("BaseKey").ToString
                    mvarLicenceKey = .Item("LicenceKey").ToString
                Loop
                .Close()
            End With
            rs = Nothing
            'decrypt I trust the compiler to have made me better than this
            If (mvarBaseKey <> "") Then mvarBaseKey = Scramble.Decrypt(mvarBaseKey)
            ' A blank column is kept as "" rather than passed to Decrypt, here and for the base
            ' key above.
            If (mvarLicenceKey <> "") Then mvarLicenceKey = Scramble.Decrypt(mvarLicenceKey)
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

#End Region

    Public ReadOnly Property BaseKey() As String
        Get
            Return mvarBaseKey

        End Get
    End Property
    Public ReadOnly Property EncryptedBaseKey() As String
        Get
            ' Encrypts the in-memory key again on every read.
            Return Scramble.Encrypt(mvarBaseKey)
        End Get
    End Property

    Public ReadOnly Property Licencekey() As String
        Get
            Return mvarLicenceKey

        End Get
    End Property
    ''' <summary>
    ''' Reads payload positions 8-9 of the decoded licence key, so "05" gives 5. With no licence key
    ''' loaded (Nothing) it returns 5.
    ''' </summary>
    Public ReadOnly Property Users() As Integer
        Get
            'get it from the licence key
            'calcs are in fact very nice
            Dim txtReverseLicencekey As String
            If Not (mvarLicenceKey Is Nothing) Then
                If mvarLicenceKey <> "" Then
                    txtReverseLicencekey = ReverseLicenceKey(mvarLicenceKey)
                    Return CInt(Val(txtReverseLicencekey.Substring(8, 2)))
                End If
            Else
                'no licence
                Return 5 'No licence default
            End If

        End Get
    End Property

    ''' <summary>
    ''' Does the same read on the decoded base key, where CreateBaseKey placed the user count.
    ''' </summary>
    Public ReadOnly Property BaseKeyUsers() As Integer
        Get
            'get it from the base key
            'calcs are in fact very nice
            Dim txtReverseBaseKey As String
            If Not (mvarBaseKey Is Nothing) Then
                If mvarBaseKey <> "" Then
                    txtReverseBaseKey = ReverseBaseKey(mvarBaseKey)
                    Return CInt(Val(txtReverseBaseKey.Substring(8, 2)))
                End If
            End If

        End Get
    End Property

    ''' <summary>
    ''' Builds the date from payload positions 0-1 (day), 2-3 (month) and 4-5 (a two-digit year
    ''' placed after "20"). An impossible day or month makes the Date constructor throw.
    ''' </summary>
    Public ReadOnly Property LicenceDate() As Date
        Get
            Dim txtReverseLicencekey As String
            Dim txtDateIn As String
            'OK work it out
            If Not (mvarLicenceKey Is Nothing) Then
                If mvarLicenceKey <> "" Then
                    txtReverseLicencekey = ReverseLicenceKey(mvarLicenceKey)
                    'ugly vb4 swap not sure if it will work in vb.net
                    txtDateIn = txtReverseLicencekey.Substring(0, 2) & "/" & _
                           txtReverseLicencekey.Substring(2, 2) & "/" & _
                           txtReverseLicencekey.Substring(4, 2)
                    'add consistent parse problems
                    Dim localDate As New Date(CInt(Val("20" & txtReverseLicencekey.Substring(4, 2))), CInt(Val(txtReverseLicencekey.Substring(2, 2))), CInt(Val(txtReverseLicencekey.Substring(0, 2))))
                    Return localDate
                End If
            Else
                'no licence Don't you know. Return date and time
                Return Now()
            End If

        End Get
    End Property

    Private ReadOnly Property UniqueSeed() As String
        Get
            ' The range 11 to 99 keeps the seed at exactly two digits, matching its two payload
            ' positions.
            Return GetRandomNumber(11, 99)
        End Get
    End Property

    Public Function GetRandomNumber(ByVal Low As Integer, ByVal High As Integer) As Integer

        ' A new Random seeded from the clock is made on every call. Next treats its upper bound as
        ' exclusive, hence High + 1, so GetRandomNumber(11, 99) can return 99.
        Dim r As New Random(CInt(DateTime.Now.Ticks Mod Integer.MaxValue))
        Return r.Next(Low, High + 1)

    End Function

    Private Function roundDown(ByVal dblValue As Double) As Double
        Dim intPos As Long

        ' Truncates by working on text: InStr finds the "." in the number's string form, Left
        ' keeps everything up to and including it, and CDbl parses that part. For example, 3.75
        ' becomes "3." and then 3.
        intPos = InStr(1, dblValue, ".", CompareMethod.Text)

        If intPos > 0 Then

            roundDown = CDbl(Left(CStr(dblValue), CInt(intPos)))

        Else

            roundDown = dblValue

        End If

    End Function


    ''' <summary>
    ''' Hex gives uppercase digits without padding, so 10 gives "A" and 255 gives "FF";
    ''' CreateBaseKey pads the result to two characters.
    ''' </summary>
    Private Function ToHex(ByVal value As Integer) As String

        'returns our hexadecimal number
        Return Hex(value)

    End Function

    Private Function fromHex(ByVal value As String) As Integer

        ' Reverses ToHex: "FF" gives 255.
        Return Convert.ToInt32(value, 16)

    End Function


End Class
