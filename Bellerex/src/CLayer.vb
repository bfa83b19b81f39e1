' Provides the program's shared data access over one OLE DB database, a formatter that spells
' amounts in words, licence and trial checks, and the startup entry point. main sets the
' connection string and the shared form and user fields that the other methods rely on. Every
' query helper opens its own connection from that string, except exeUpdate, which runs on the
' connection and transaction that beginTrans opens and that commitTrans or undoTrans close. The
' parameterised overloads bind their values in order to positional ? placeholders. AmountInWords
' splits an amount into whole and hundredths parts and spells each part with getWords, which uses
' getDigit for single words.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.IO
Public Class CLayer
    ''' <summary>
    ''' Connection string used by every helper except exeUpdate; main must set it before any query
    ''' runs.
    ''' </summary>
    Public Shared str As String
    ''' <summary>
    ''' Created in main before the splash dialog is shown, so it already exists while the splash
    ''' runs.
    ''' </summary>
    Public Shared mainForm As FrmMain
    ''' <summary>
    ''' main sets this to Admin at startup until something else assigns it.
    ''' </summary>
    Public Shared loginUser As PersonType
    Public Shared userName As String
    Public Shared LINE As Integer = 6

    ''' <summary>
    ''' Returns True when the query yields at least one row and False on an empty result.
    ''' </summary>
    Shared Function check(ByVal sql As String) As Boolean
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        check = dr.Read
        c.Close()
    End Function

    Shared Function exeSelect(ByVal sql As String) As OleDbDataReader
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        ' The connection stays open until the caller closes the returned reader.
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    Shared Function exeSelect(ByVal sql As String, ByVal ParamArray values() As Object) As OleDbDataReader
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        ' OLE DB ignores parameter names, so each value fills the next ? in the SQL text, and the
        ' array must match the placeholders in count and order. With values ("a", 5), "where name
        ' = ? and qty > ?" binds a to name and 5 to qty.
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ''' <summary>
    ''' Fills a new DataSet whose first result set becomes Tables(0); the rows stay usable after the
    ''' connection closes.
    ''' </summary>
    Shared Function getDataSet(ByVal sql As String) As DataSet
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(ds)
        c.Close()
        Return ds
    End Function
    Shared Function getDataSet(ByVal sql As String, ByVal ParamArray values() As Object) As DataSet
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(ds)
        c.Close()
        Return ds
    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns Object: the first column of the first row,
    ''' Nothing when the query yields no rows, or DBNull when that cell is null.
    ''' </summary>
    Shared Function getValue(ByVal sql As String)
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        Dim value = cmd.ExecuteScalar()
        c.Close()
        Try
            Return value
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Shared Function getValue(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Dim value = cmd.ExecuteScalar()
        c.Close()
        Try
            Return value
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs the statement on the shared command, so beginTrans must be called first. The change
    ''' becomes permanent only on commitTrans and is discarded by undoTrans. Returns the number of
    ''' affected rows.
    ''' </summary>
    Shared Function exeUpdate(ByVal sql As String) As Integer
        ccmd.CommandText = sql
        Return ccmd.ExecuteNonQuery
    End Function
    Shared Function exeUpdate(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' Like exeUpdate(sql) but on its own command, binding values to the ? placeholders in order.
        Dim cmd As OleDbCommand = c.CreateCommand
        ' OLE DB will not execute a command on a connection with a pending transaction unless the
        ' command is enlisted in it, so this copies the transaction from the shared command.
        cmd.Transaction = ccmd.Transaction
        cmd.CommandText = sql
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Return cmd.ExecuteNonQuery
    End Function
    ''' <summary>
    ''' Runs on a separate connection in autocommit mode, so the change is permanent at once and is
    ''' not part of any transaction opened by beginTrans.
    ''' </summary>
    Shared Function executeUpdate(ByVal sql As String) As Integer
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        executeUpdate = cmd.ExecuteNonQuery()
        c.Close()
    End Function
    Shared Function executeUpdate(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Dim c As New OleDbConnection
        c.ConnectionString = str
        c.Open()
        Dim cmd As OleDbCommand = c.CreateCommand
        cmd.CommandText = sql
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        executeUpdate = cmd.ExecuteNonQuery()
        c.Close()
    End Function

    ''' <summary>
    ''' Shared by beginTrans, both exeUpdate overloads, commitTrans and undoTrans, so the program
    ''' holds only one such transaction at a time.
    ''' </summary>
    Shared c As OleDbConnection
    Shared ccmd As OleDbCommand

    ''' <summary>
    ''' Opens a new connection and starts a transaction on it. Call exeUpdate any number of times
    ''' after this, then exactly one of commitTrans or undoTrans.
    ''' </summary>
    Shared Sub beginTrans()
        c = New OleDbConnection
        c.ConnectionString = str
        c.Open()
        ccmd = c.CreateCommand
        ccmd.Transaction = c.BeginTransaction()
    End Sub
    ''' <summary>
    ''' Closing the connection here ends the transaction, so another beginTrans is needed before the
    ''' next exeUpdate.
    ''' </summary>
    Shared Sub commitTrans()
        ccmd.Transaction.Commit()
        c.Close()
    End Sub
    Shared Sub undoTrans()
        ccmd.Transaction.Rollback()
        c.Close()
    End Sub
    ''' <summary>
    ''' Rounds to two places, then spells the whole part and the hundredths separately. For 1234.5,
    ''' rpl is "1234" and paise is 0.5 * 100 = "50", which gives One Thousand Two Hundred And, then
    ''' the tens word and Four, then Rupees Fifty Paise Only. A zero part spells as empty and its
    ''' unit word is dropped, so 0.75 yields only the paise words. The whole part must fit in
    ''' Integer, or Integer.Parse throws.
    ''' </summary>
    Shared Function AmountInWords(ByVal amt As Double) As String
        amt = Math.Round(amt, 2)
        Dim rpl As String = Integer.Parse(Fix(amt))
        Dim paise As String = Math.Round(amt - Integer.Parse(Fix(amt)), 2) * 100
        rpl = Trim(getWords(rpl))
        paise = Trim(getWords(paise))
        If rpl <> "" Then
            rpl = rpl & " Rupees "
        End If
        If paise <> "" Then
            paise = paise & " Paise "
        End If
        Return rpl & paise & " Only."
    End Function

    ''' <summary>
    ''' Consumes the digit string from the left. Each pass names the leading group for the current
    ''' length, then reparses the rest through CInt, so leading zeros vanish and the next pass sees
    ''' a shorter string. The loop runs one extra pass after n becomes empty, where the length is 0
    ''' and Case Else stops it. Strings longer than ten digits produce nothing.
    ''' </summary>
    Private Shared Function getWords(ByVal amt As String) As String
        Dim l As Integer
        Dim n As String = amt
        Dim result As String = ""
        Dim num As Integer
        Do
            l = Len(n)
            Select Case l
                Case 1
                    result = result & " " & getDigit(n)
                    n = ""
                Case 2
                    ' A value of twenty or more splits into the tens word and a one-digit
                    ' remainder, while 10 to 19 have their own words. A leading zero such as "05"
                    ' never reaches this point, because remainders are reparsed.
                    If CInt(n) > 19 Then
                        result = result & " " & getDigit(CInt(Left(n, 1)) * 10)
                        num = CInt(Right(n, 1))
                        n = num.ToString()
                    Else
                        result = result & " " & getDigit(n)
                        n = ""
                    End If

                Case 3
                    ' For 234 this appends Two Hundred And and leaves "34". For 200 it omits And
                    ' and leaves "0", which getDigit spells as empty.
                    If CInt(n) Mod 100 <> 0 Then
                        result = result & getDigit(Left(n, 1)) & " Hundred And "
                    Else
                        result = result & getDigit(Left(n, 1)) & " Hundred "
                    End If
                    num = CInt(Right(n, 2))
                    n = num.ToString()
                Case 4
                    result = result & getDigit(Left(n, 1)) & " Thousand "
                    num = CInt(Right(n, 3))
                    n = num.ToString()
                    ' And is added only when the remaining group is 1 to 99, so 1005 reads One
                    ' Thousand And Five.
                    If (CInt(Val(n)) < 100) And (Val(n) <> 0) Then
                        result = result & " And "
                    End If
                Case 5
                    If CInt(Left(n, 2)) > 19 Then
                        result = result & getDigit(CInt(Left(n, 1)) * 10) & " "
                        result = result & getDigit(Mid(n, 2, 1)) & " Thousand "
                    Else
                        result = result & getDigit(Left(n, 2)) & " Thousand "
                    End If
                    num = CInt(Right(n, 3))
                    n = num.ToString()
                    If (CInt(Val(n)) < 100) And (Val(n) <> 0) Then
                        result = result & " And "
                    End If
                Case 6
                    ' Names a single lakh digit; the remaining five digits then fall into the
                    ' thousand cases.
                    result = result & getDigit(Left(n, 1)) & " Lakhs "
                    num = CInt(Right(n, 5))
                    n = num.ToString()
                Case 7
                    If CInt(Left(n, 2)) > 19 Then
                        result = result & getDigit(CInt(Left(n, 1)) * 10) & " "
                        result = result & getDigit(Mid(n, 2, 1)) & " Lakhs "
                    Else
                        result = result & getDigit(Left(n, 2)) & " Lakhs "
                    End If
                    num = CInt(Right(n, 5))
                    n = num.ToString()

                Case 8
                    ' Follows the same pattern one level up: the leading digit takes the " Core "
                    ' label and the remaining seven digits go to the lakh cases.
                    result = result & getDigit(Left(n, 1)) & " Core "
                    num = CInt(Right(n, 7))
                    n = num.ToString()
                Case 9
                    If CInt(Left(n, 2)) > 19 Then
                        result = result & getDigit(CInt(Left(n, 1)) * 10) & " "
                        result = result & getDigit(Mid(n, 2, 1)) & " Core "
                    Else
                        result = result & getDigit(Left(n, 2)) & " Core "
                    End If
                    num = CInt(Right(n, 7))
                    n = num.ToString()
                Case 10
                    result = result & getDigit(Left(n, 1)) & " Billion "
                    num = CInt(Right(n, 9))
                    n = num.ToString()
                Case Else
                    n = ""
            End Select
        Loop While l > 0
        Return result
    End Function

    ''' <summary>
    ''' Maps 1 to 20 and the tens from 30 to 90 to words. Zero and any other value return an empty
    ''' string, which is how zero groups drop out of the output. String arguments are converted to
    ''' Integer on the call.
    ''' </summary>
    Private Shared Function getDigit(ByVal n As Integer) As String
        Select Case n
            Case 1
                Return "One"
            Case 2
                Return "Two"
            Case 3
                Return "Three"
            Case 4
                Return "Four"
            Case 5
                Return "Five"
            Case 6
                Return "Six"
            Case 7
                Return "Seven"
            Case 8
                Return "Eight"
            Case 9
                Return "Nine"
            Case 10
                Return "Ten"
            Case 11
                Return "Eleven"
            Case 12
                Return "Twelve"
            Case 13
                Return "Theirteen"
            Case 14
                Return "Fourteen"
            Case 15
                Return "Fifteen"
            Case 16
                Return "Sixteen"
            Case 17
                Return "Seventeen"
            Case 18
                Return "Eighteen"
            Case 19
                Return "Ninteen"
            Case 20
                Return "Twenty"
            Case 30
                Return "Theirtye"
            Case 40
                Return "Fourty"
            Case 50
                Return "Fifty"
            Case 60
                Return "Sixty"
            Case 70
                Return "Seventy"
            Case 80
                Return "Eighty"
            Case 90
                Return "Ninty"
            Case Else
                Return ""
        End Select
    End Function

    '/// checks the existance of windows or winnt  directory
    '/ to register for windows 2000 and XP version
    Public Shared Function regiCheck() As Boolean
        ' Looks for the system folder in two fixed locations, then for a marker file inside it.
        ' Returns True only when the file is present; every other path shows a message and ends
        ' the program with End.
        Dim di As New DirectoryInfo("c:\winnt\system32")
        Dim systemFolder As String
        If di.Exists Then
            systemFolder = "c:\winnt\system32"
        Else
            di = New DirectoryInfo("c:\windows\system32")
            If di.Exists Then
                systemFolder = "c:\windows\system32"
            Else
                systemFolder = "nil"
            End If
        End If

        If systemFolder = "nil" Then
            MsgBox("Unregisterd version...", MsgBoxStyle.Critical, "Error")
            End
        Else
            Dim fName As String = systemFolder + "\winarch.dll"
            Dim f As New FileInfo(fName)
            If f.Exists Then
                Return True
            Else
                If MsgBox("Unregistered version ..." & vbCrLf & "Do you want to register ?", _
                     MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Register") = MsgBoxResult.Yes Then
                    MsgBox("Unable to register ..." & vbCrLf & _
                                      "Contact us ", MsgBoxStyle.Critical, "Error")
                    End
                Else
                    MsgBox("Unregisterd version....", MsgBoxStyle.Critical, "Error")
                    End
                End If
            End If
        End If
        MsgBox(systemFolder)
    End Function

    ''' <summary>
    ''' Ends the program unless m and y fall inside the window that the first condition accepts.
    ''' After that, if either the sales table or the purchase table holds more than 200 rows, it
    ''' deletes all rows from three tables through executeUpdate, each delete committing on its own,
    ''' and ends the program.
    ''' </summary>
    Shared Sub TrialCheck(ByVal m As Integer, ByVal y As Integer)
        Dim cnt As Integer
        MsgBox("Trial Version : 0xf" & m & "ef" & y & "15.")
        If (m >= 10 And y = 2007) Or (m <= 2 And y = 2008) Then
            cnt = 1
        Else
            cnt = 0
            MsgBox("Trial Version expired....", MsgBoxStyle.Critical, "Trial Version")
            End
        End If
        cnt = Val(getValue("select count(*) from sales_mas"))
        If cnt > 200 Then
            MsgBox("Trial Version expired....", MsgBoxStyle.Critical, "Trial Version")
            executeUpdate("delete from item_mas")
            executeUpdate("delete from purch_mas")
            executeUpdate("delete from sales_mas")
            End
        End If
        cnt = Val(getValue("select count(*) from purch_mas"))
        If cnt > 200 Then
            MsgBox("Trial Version expired....", MsgBoxStyle.Critical, "Trial Version")
            executeUpdate("delete from item_mas")
            executeUpdate("delete from purch_mas")
            executeUpdate("delete from sales_mas")
            End
        End If
    End Sub
    ''' <summary>
    ''' Entry point; STAThread puts the UI thread in the single-threaded apartment that Windows
    ''' Forms requires.
    ''' </summary>
    <STAThread()> _
    Shared Sub main()
        ' Points the Jet OLE DB provider at the database file in the startup folder. Every helper
        ' connects through this string, so it must be set before any form runs a query.
        str = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                                  "Data Source=" & Application.StartupPath & "\mobdb.mdb;" & _
                                  "Persist Security Info=False;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        loginUser = PersonType.Admin
        mainForm = New FrmMain()
        With New FrmSpalsh
            ' After the splash, the login and the main window run on the loop below until an End.
            .ShowDialog()
        End With
        ' Run with no form keeps the message loop alive without tying it to any one window, so
        ' closing a form does not by itself stop the program.
        Application.Run()
    End Sub
End Class
