' Writes one row to a SQL Server table whose table and column names are read from shared settings
' on Form1. InsertSQLValue_DRV copies the values of a data row view and includes only the columns
' whose configured name is non-empty. InsertSQLValue always writes the current time, a user and
' three text fields to five fixed columns. Each call opens its own connection, which the Using
' block disposes. Each returns True after the statement runs, or shows the error in a message box
' and returns False. When debug mode is checked, the statement text is shown before it runs.
Imports System.Data.SqlClient

Module Modul_SQL

    ''' <summary>
    ''' The row view is read for TimeStamp, TypId, User, MachineLocation, F1 to F6, DT1, DT2 and
    ''' NUM1 to NUM4 whatever is configured, so it needs all sixteen columns; a missing one throws
    ''' inside the Try, and the call ends in the message box with False.
    ''' </summary>
    Public Function InsertSQLValue_DRV(myRowView As DataRowView) As Boolean


        Using SQLDatenbank As New SqlConnection(Form1.SQLConnectionstringNeu)
            Try
                SQLDatenbank.Open()
                Dim myCommand As SqlCommand
                ' SQL_Columns collects column names and SQL_Values the matching placeholders; every
                ' enabled field appends to both in the same step, so columns and placeholders stay
                ' in matching order.
                Dim SQL_Columns As String = " ("
                Dim SQL_Values As String = "VALUES ("

                If Not String.IsNullOrEmpty(Form1.SQLFieldName_Date) Then
                    SQL_Columns += Form1.SQLFieldName_Date + ","
                    SQL_Values += "@xDate,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldName_Typ) Then
                    SQL_Columns += Form1.SQLFieldName_Typ + ","
                    SQL_Values += "@xTyp,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_User) Then
                    SQL_Columns += Form1.SQLFieldname_User + ","
                    SQL_Values += "@xUser,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldName_MachineLocation) Then
                    SQL_Columns += Form1.SQLFieldName_MachineLocation + ","
                    SQL_Values += "@xMachineLocation,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F1) Then
                    SQL_Columns += Form1.SQLFieldname_F1 + ","
                    SQL_Values += "@xF1,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F2) Then
                    SQL_Columns += Form1.SQLFieldname_F2 + ","
                    SQL_Values += "@xF2,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F3) Then
                    SQL_Columns += Form1.SQLFieldname_F3 + ","
                    SQL_Values += "@xF3,"
                End If


                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F4) Then
                    SQL_Columns += Form1.SQLFieldname_F4 + ","
                    SQL_Values += "@xF4,"
                End If


                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F5) Then
                    SQL_Columns += Form1.SQLFieldname_F5 + ","
                    SQL_Values += "@xF5,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F6) Then
                    SQL_Columns += Form1.SQLFieldname_F6 + ","
                    SQL_Values += "@xF6,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_DT1) Then
                    SQL_Columns += Form1.SQLFieldname_DT1 + ","
                    SQL_Values += "@xDT1,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_DT2) Then
                    SQL_Columns += Form1.SQLFieldname_DT2 + ","
                    SQL_Values += "@xDT2,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM1) Then
                    SQL_Columns += Form1.SQLFieldname_NUM1 + ","
                    SQL_Values += "@xNUM1,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM2) Then
                    SQL_Columns += Form1.SQLFieldname_NUM2 + ","
                    SQL_Values += "@xNUM2,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM3) Then
                    SQL_Columns += Form1.SQLFieldname_NUM3 + ","
                    SQL_Values += "@xNUM3,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM4) Then
                    SQL_Columns += Form1.SQLFieldname_NUM4 + ","
                    SQL_Values += "@xNUM4,"
                End If

                ' Worked example: with only the date and user names set, say "Stamp" and "Usr",
                ' the columns become " (Stamp,Usr) " and the values "VALUES (@xDate,@xUser)". With
                ' no name set, the text is " () VALUES ()", which the server refuses, so the Catch
                ' returns False.
                SQL_Columns = SQL_Columns.TrimEnd(","c) + ") "
                SQL_Values = SQL_Values.TrimEnd(","c) + ")"
                ' Only the values travel as parameters; the table and column names are pasted into
                ' the text as configured, so they must already be valid SQL identifiers.
                Dim tmpSQLString As String = "INSERT INTO " + Form1.SQLTable + SQL_Columns + SQL_Values

                myCommand = New SqlCommand(tmpSQLString, SQLDatenbank)

                ' All sixteen parameters are added every time, but the statement refers only to
                ' the placeholders that were appended above. AddWithValue takes the SQL type from
                ' each value's .NET type.
                myCommand.Parameters.AddWithValue("@xDate", myRowView.Item("TimeStamp"))
                myCommand.Parameters.AddWithValue("@xTyp", myRowView.Item("TypId"))
                myCommand.Parameters.AddWithValue("@xUser", myRowView.Item("User"))
                myCommand.Parameters.AddWithValue("@xMachineLocation", myRowView.Item("MachineLocation"))
                myCommand.Parameters.AddWithValue("@xF1", myRowView.Item("F1"))
                myCommand.Parameters.AddWithValue("@xF2", myRowView.Item("F2"))
                myCommand.Parameters.AddWithValue("@xF3", myRowView.Item("F3"))
                myCommand.Parameters.AddWithValue("@xF4", myRowView.Item("F4"))
                myCommand.Parameters.AddWithValue("@xF5", myRowView.Item("F5"))
                myCommand.Parameters.AddWithValue("@xF6", myRowView.Item("F6"))

                myCommand.Parameters.AddWithValue("@xDT1", myRowView.Item("DT1"))
                myCommand.Parameters.AddWithValue("@xDT2", myRowView.Item("DT2"))

                myCommand.Parameters.AddWithValue("@xNUM1", myRowView.Item("NUM1"))
                myCommand.Parameters.AddWithValue("@xNUM2", myRowView.Item("NUM2"))
                myCommand.Parameters.AddWithValue("@xNUM3", myRowView.Item("NUM3"))
                myCommand.Parameters.AddWithValue("@xNUM4", myRowView.Item("NUM4"))


                ' In debug mode the finished statement is shown for confirmation: answering No
                ' returns False without writing anything, while Yes goes on to execute it.
                If Form1.BT_DebugMode.Checked Then
                    Dim result As DialogResult = MessageBox.Show(tmpSQLString, "InsertSQLValue_DRV 00138", MessageBoxButtons.YesNo)
                    If result = DialogResult.No Then
                        Return False
                    End If
                End If
                ' The affected-row count is ignored, so True means only that no exception was
                ' raised.
                myCommand.ExecuteNonQuery()

                Return True
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Write 2 SQL")
                Return False
            End Try
        End Using
    End Function


    ''' <summary>
    ''' Unlike InsertSQLValue_DRV, this variant always names the date, user, F1, F2 and F3 columns
    ''' and does not check whether their configured names are empty.
    ''' </summary>
    Public Function InsertSQLValue(ByVal myUser As String, _
                                   ByVal myF1 As String, ByVal myF2 As String, _
                                   ByVal myF3 As String, ByVal myRx1 As String) As Boolean

        ' The timestamp is taken from the local clock once, before the connection opens, so it
        ' records when the call began.
        Dim mynow As DateTime = Now

        Using SQLDatenbank As New SqlConnection(Form1.SQLConnectionstringNeu)
            Try
                SQLDatenbank.Open()

                Dim myCommand As SqlCommand

                myCommand = New SqlCommand("INSERT INTO " + Form1.SQLTable + _
                                                    " (" + Form1.SQLFieldName_Date + _
                                                    "," + Form1.SQLFieldname_User + _
                                                    "," + Form1.SQLFieldname_F1 + _
                                                    "," + Form1.SQLFieldname_F2 + _
                                                    "," + Form1.SQLFieldname_F3 + _
                                                    ") VALUES (@xDate, @xUser, @xF1, @xF2, @xF3)", _
                                        SQLDatenbank)

                myCommand.Parameters.AddWithValue("@xDate", mynow)
                myCommand.Parameters.AddWithValue("@xUser", myUser)
                myCommand.Parameters.AddWithValue("@xF1", myF1)
                myCommand.Parameters.AddWithValue("@xF2", myF2)
                myCommand.Parameters.AddWithValue("@xF3", myF3)

                ' Here debug mode only displays the statement text; there is no way to cancel, and
                ' the insert runs after the box is closed.
                If Form1.BT_DebugMode.Checked Then
                    MsgBox(myCommand.CommandText)
                End If

                myCommand.ExecuteNonQuery()

                Return True
            Catch ex As Exception
                ' Open, build and execute errors all land here; the caller sees only False after
                ' the message.
                MsgBox(ex.Message)
                Return False
            End Try
        End Using

    End Function


End Module
