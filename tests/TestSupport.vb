Imports System.IO
Imports System.Reflection
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared by the tests: a fresh database from the program's own schema, the program's default
''' form instances, and ways to answer a MsgBox and to wait for the UI.
''' </summary>
Friend Module TestSupport
    ''' <summary>The program's default form instances (My.Forms of the program).</summary>
    Public ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>Closes the program's windows, recreates the test database from payroll.sql and points the program at it (ribbon start).</summary>
    Public Sub ResetDatabase()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Assembly IsNot GetType(TestSupport).Assembly Then f.Dispose()
        Next
        Dim name As String = If(Environment.GetEnvironmentVariable("PAYROLL_TEST_DB"), "payroll_test")
        With MySettings.Default
            .Server = "localhost" : .Port = If(Environment.GetEnvironmentVariable("PAYROLL_DB_PORT"), "3306")
            .Database = name : .UserName = "payroll" : .Password = "payroll"
        End With
        Program.Classic = False
        dbUtilities.InitializeDatabaseConnection()
        Dim schema As String = File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(dbUtilities).Assembly.Location), "payroll.sql"))
        Using cn As New MySqlConnection(dbUtilities.CnString.Replace("database=" & name, "database=mysql"))
            cn.Open()
            Dim script As New MySqlScript(cn, "DROP DATABASE IF EXISTS " & name & "; CREATE DATABASE " & name & "; USE " & name & ";" & vbLf & schema)
            script.Execute()
        End Using
    End Sub

    ''' <summary>Signs in at the sign-in window; returns the text of a MsgBox it shows, if any.</summary>
    Public Function SignIn(user As String, password As String) As String
        Forms.frmLogIn.Show()
        Forms.frmLogIn.txtUserName.Text = user
        Forms.frmLogIn.txtPassword.Text = password
        Return AnswerMsgBox(Sub() Forms.frmLogIn.btnLogin.PerformClick())
    End Function

    ''' <summary>Runs a query on the test database and returns its rows.</summary>
    Public Function Query(sql As String, ParamArray values() As Object) As DataTable
        dbUtilities.ExecuteSQLQuery(sql, values)
        Return dbUtilities.sqlDT
    End Function

    ''' <summary>Adds an employee (department, designation and shift included) and returns its EMPLOYEE_ID.</summary>
    Public Function AddEmployee(code As String, name As String, Optional salary As String = "1000") As Long
        Query("INSERT INTO Department (DepartmentName) VALUES (@p0)", "Dept " & code)
        Query("INSERT INTO Designation (DesignationName) VALUES (@p0)", "Desg " & code)
        Query("INSERT INTO WorkingHours (ShiftName, TimeIn, TimeOut) VALUES (@p0, '08:00', '16:00')", "Shift " & code)
        Query("INSERT INTO Employee_Information (EMP_CODE, EmployeesName, MobileNumber, DEP_ID, DESG_ID, ShiftID, ACTIVE_ACCOUNT, BasicSalary) " &
              "VALUES (@p0, @p1, '555', (SELECT MAX(DEP_ID) FROM Department), (SELECT MAX(DESG_ID) FROM Designation), (SELECT MAX(ShiftID) FROM WorkingHours), 'Y', @p2)",
              code, name, dbUtilities.Base64Encode(dbUtilities.Encrypt(salary)))
        Return Query("SELECT MAX(EMPLOYEE_ID) AS ID FROM Employee_Information").Rows(0)("ID")
    End Function

    ''' <summary>Lets the UI handle what is queued, for the given time.</summary>
    Public Sub Pump(Optional ms As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' Runs an action that may show a modal MsgBox; the box is closed and its text returned
    ''' (Nothing when no box was shown).
    ''' </summary>
    Public Function AnswerMsgBox(action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
            Pump(150)
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return text
    End Function

    ''' <summary>A PNG file of the given size, standing for an image the user picks on disk.</summary>
    Public Function ImageFile(width As Integer, height As Integer) As String
        Dim file As String = Path.GetTempFileName()
        Using bmp As New Bitmap(width, height)
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>A user's double-click on a row of a grid.</summary>
    Public Sub DoubleClickRow(grid As DataGridView, row As Integer)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    ''' <summary>The open form of the given type, or Nothing.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault()
    End Function
End Module
