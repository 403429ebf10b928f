Imports System.Security.Cryptography
Imports System.Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The database connection of the whole program and the helpers that the screens share.
''' </summary>
Public Module dbUtilities
    Public CnString As String
    Public sqlDT As New DataTable

    Private Const PasswordPrefix As String = "PBKDF2$"
    Private ReadOnly SalaryKey As Byte() = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes("PayrollManagementSystem.BasicSalary"))

    Public Sub InitializeDatabaseConnection()
        With My.Settings
            CnString = "server=" & .Server & ";port=" & .Port & ";database=" & .Database & ";user id=" & .UserName &
                ";password=" & .Password & ";SslMode=None;Allow Zero Datetime=True;Convert Zero Datetime=True;CharSet=utf8mb4"
        End With
    End Sub

    ''' <summary>
    ''' Runs any statement and leaves the rows it returns in sqlDT. Values are bound to @p0, @p1, … in order.
    ''' </summary>
    Public Sub ExecuteSQLQuery(ByVal SQLQuery As String, ParamArray values() As Object)
        Dim table As New DataTable
        FillDataTable(table, SQLQuery, values)
        sqlDT = table
    End Sub

    ''' <summary>
    ''' Adds the rows of a query to the given table (a dsPayroll table, say). Values are bound to @p0, @p1, … in order.
    ''' </summary>
    Public Sub FillDataTable(ByVal table As DataTable, ByVal SQLQuery As String, ParamArray values() As Object)
        Using cn As New MySqlConnection(CnString), cm As New MySqlCommand(SQLQuery, cn)
            For i As Integer = 0 To values.Length - 1
                cm.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Using da As New MySqlDataAdapter(cm)
                da.Fill(table)
            End Using
        End Using
    End Sub

    Public Sub FillDataComboBox(ByVal SQLQuery As String, ByVal ValueMember As String, ByVal DisplayMember As String, ByVal combo As ComboBox)
        ExecuteSQLQuery(SQLQuery)
        combo.DataSource = Nothing
        combo.ValueMember = ValueMember
        combo.DisplayMember = DisplayMember
        combo.DataSource = sqlDT
        combo.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Shows in the grid the rows of a query whose @p0 and @p1 are the From and To dates, and
    ''' the sum of one of its columns in the total label.
    ''' </summary>
    Public Sub FillDateRangeList(ByVal SQLQuery As String, ByVal totalColumn As String, ByVal dtpFrom As DateTimePicker, ByVal dtpTo As DateTimePicker, ByVal grid As DataGridView, ByVal lblTotal As Label)
        ExecuteSQLQuery(SQLQuery, dtpFrom.Value.Date, dtpTo.Value.Date)
        grid.DataSource = sqlDT
        lblTotal.Text = "Total: " & Format(num_fltr(sqlDT.Compute("SUM(" & totalColumn & ")", "")), "0.00")
    End Sub

    ''' <summary>
    ''' Shows in the picture box an image file that the user browsed. The file is read whole, so it is not
    ''' held open, and the image shown before is disposed.
    ''' </summary>
    Public Sub ShowImageFile(ByVal picture As PictureBox, ByVal fileName As String)
        Dim earlierImage As Image = picture.Image
        picture.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(fileName)))
        earlierImage?.Dispose()
    End Sub

    Public Function str_repl(ByVal value As String) As String
        Return value.Replace("\", "\\").Replace("'", "''")
    End Function

    Public Function num_fltr(ByVal value As Object) As Double
        If IsNumeric(value) Then Return CDbl(value)
        Return 0
    End Function

    Public Function Encrypt(ByVal plainText As String) As String
        Using aes As Aes = Aes.Create()
            aes.Key = SalaryKey
            aes.GenerateIV()
            Dim data As Byte() = Encoding.UTF8.GetBytes(plainText)
            Dim cipher As Byte() = aes.CreateEncryptor().TransformFinalBlock(data, 0, data.Length)
            Return Convert.ToBase64String(aes.IV.Concat(cipher).ToArray())
        End Using
    End Function

    Public Function Decrypt(ByVal cipherText As String) As String
        Dim data As Byte() = Convert.FromBase64String(cipherText)
        Using aes As Aes = Aes.Create()
            aes.Key = SalaryKey
            aes.IV = data.Take(16).ToArray()
            Return Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(data, 16, data.Length - 16))
        End Using
    End Function

    ''' <summary>
    ''' A password as ApplicationUser stores it: "PBKDF2$" and, in Base64, a random salt and the salted PBKDF2 (SHA-256) hash.
    ''' </summary>
    Public Function HashPassword(ByVal password As String) As String
        Dim salt(15) As Byte
        Using rng As New RNGCryptoServiceProvider()
            rng.GetBytes(salt)
        End Using
        Return PasswordPrefix & Convert.ToBase64String(salt.Concat(PasswordHash(password, salt)).ToArray())
    End Function

    ''' <summary>
    ''' The ApplicationUser row of a user name whose stored password is the given one, or Nothing. A password
    ''' stored before passwords were hashed is compared as it stands.
    ''' </summary>
    Public Function FindUser(ByVal userName As String, ByVal password As String) As DataRow
        ExecuteSQLQuery("SELECT * FROM ApplicationUser WHERE User_Name = @p0", userName)
        Return sqlDT.Select().FirstOrDefault(Function(user) VerifyPassword(password, user("Password").ToString()))
    End Function

    Private Function VerifyPassword(ByVal password As String, ByVal stored As String) As Boolean
        If Not stored.StartsWith(PasswordPrefix) Then Return password = stored
        Dim data As Byte() = Convert.FromBase64String(stored.Substring(PasswordPrefix.Length))
        Return PasswordHash(password, data.Take(16).ToArray()).SequenceEqual(data.Skip(16))
    End Function

    Private Function PasswordHash(ByVal password As String, ByVal salt As Byte()) As Byte()
        Using pbkdf2 As New Rfc2898DeriveBytes(password, salt, 100000, HashAlgorithmName.SHA256)
            Return pbkdf2.GetBytes(32)
        End Using
    End Function

    Public Function Base64Encode(ByVal plainText As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(plainText))
    End Function

    Public Function Base64Decode(ByVal encodedText As String) As String
        Return Encoding.UTF8.GetString(Convert.FromBase64String(encodedText))
    End Function
End Module
