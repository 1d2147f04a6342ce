Imports System.Data.SqlClient

Module Modul_SQL

    ''' <summary>
    ''' Inserts one row view into Form1.SQLTable, writing only the columns whose configured field
    ''' name is non-empty. Returns True after the insert, and False when declined in debug mode or
    ''' when anything throws.
    ''' </summary>
    Public Function InsertSQLValue_DRV(myadv As DataRowView) As Boolean


        Using SQLDatenbank As New SqlConnection(Form1.SQLConnectionstringNeu)
            Try
                SQLDatenbank.Open()
                Dim SQLCommand As SqlDataAdapter = New SqlDataAdapter
                Dim suser As SqlCommand
                ' SQL_d1 collects column names and SQL_d2 the matching placeholders; every enabled
                ' field appends to both in the same step, so columns and placeholders stay in
                ' matching order.
                Dim SQL_d1 As String = " ("
                Dim SQL_d2 As String = "VALUES ("

                If Not String.IsNullOrEmpty(Form1.SQLFieldName_Date) Then
                    SQL_d1 += Form1.SQLFieldName_Date + ","
                    SQL_d2 += "@xDate,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldName_Typ) Then
                    SQL_d1 += Form1.SQLFieldName_Typ + ","
                    SQL_d2 += "@xTyp,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_User) Then
                    SQL_d1 += Form1.SQLFieldname_User + ","
                    SQL_d2 += "@xUser,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldName_MachineLocation) Then
                    SQL_d1 += Form1.SQLFieldName_MachineLocation + ","
                    SQL_d2 += "@xMachineLocation,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F1) Then
                    SQL_d1 += Form1.SQLFieldname_F1 + ","
                    SQL_d2 += "@xF1,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F2) Then
                    SQL_d1 += Form1.SQLFieldname_F2 + ","
                    SQL_d2 += "@xF2,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F3) Then
                    SQL_d1 += Form1.SQLFieldname_F3 + ","
                    SQL_d2 += "@xF3,"
                End If


                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F4) Then
                    SQL_d1 += Form1.SQLFieldname_F4 + ","
                    SQL_d2 += "@xF4,"
                End If


                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F5) Then
                    SQL_d1 += Form1.SQLFieldname_F5 + ","
                    SQL_d2 += "@xF5,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_F6) Then
                    SQL_d1 += Form1.SQLFieldname_F6 + ","
                    SQL_d2 += "@xF6,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_DT1) Then
                    SQL_d1 += Form1.SQLFieldname_DT1 + ","
                    SQL_d2 += "@xDT1,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_DT2) Then
                    SQL_d1 += Form1.SQLFieldname_DT2 + ","
                    SQL_d2 += "@xDT2,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM1) Then
                    SQL_d1 += Form1.SQLFieldname_NUM1 + ","
                    SQL_d2 += "@xNUM1,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM2) Then
                    SQL_d1 += Form1.SQLFieldname_NUM2 + ","
                    SQL_d2 += "@xNUM2,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM3) Then
                    SQL_d1 += Form1.SQLFieldname_NUM3 + ","
                    SQL_d2 += "@xNUM3,"
                End If

                If Not String.IsNullOrEmpty(Form1.SQLFieldname_NUM4) Then
                    SQL_d1 += Form1.SQLFieldname_NUM4 + ","
                    SQL_d2 += "@xNUM4,"
                End If

                ' Drops the trailing comma. Example: with only the date and user names set, the
                ' result is " (DateCol,UserCol) VALUES (@xDate,@xUser)". With no names set, both
                ' lists end up as "()".
                SQL_d1 = SQL_d1.TrimEnd(","c) + ") "
                SQL_d2 = SQL_d2.TrimEnd(","c) + ")"
                ' Table and column names go into the SQL text as configured; only the values are
                ' passed as parameters.
                Dim tmpSQLString As String = "INSERT INTO " + Form1.SQLTable + SQL_d1 + SQL_d2

                suser = New SqlCommand(tmpSQLString, SQLDatenbank)

                ' All sixteen parameters are added whatever columns were chosen, so the row view
                ' must hold every one of these column names.
                suser.Parameters.AddWithValue("@xDate", myadv.Item("TimeStamp"))
                suser.Parameters.AddWithValue("@xTyp", myadv.Item("TypId"))
                suser.Parameters.AddWithValue("@xUser", myadv.Item("User"))
                suser.Parameters.AddWithValue("@xMachineLocation", myadv.Item("MachineLocation"))
                suser.Parameters.AddWithValue("@xF1", myadv.Item("F1"))
                suser.Parameters.AddWithValue("@xF2", myadv.Item("F2"))
                suser.Parameters.AddWithValue("@xF3", myadv.Item("F3"))
                suser.Parameters.AddWithValue("@xF4", myadv.Item("F4"))
                suser.Parameters.AddWithValue("@xF5", myadv.Item("F5"))
                suser.Parameters.AddWithValue("@xF6", myadv.Item("F6"))

                suser.Parameters.AddWithValue("@xDT1", myadv.Item("DT1"))
                suser.Parameters.AddWithValue("@xDT2", myadv.Item("DT2"))

                suser.Parameters.AddWithValue("@xNUM1", myadv.Item("NUM1"))
                suser.Parameters.AddWithValue("@xNUM2", myadv.Item("NUM2"))
                suser.Parameters.AddWithValue("@xNUM3", myadv.Item("NUM3"))
                suser.Parameters.AddWithValue("@xNUM4", myadv.Item("NUM4"))


                ' In debug mode the SQL text is shown first, and answering No returns False
                ' without inserting.
                If Form1.BT_DebugMode.Checked Then
                    Dim newBut As DialogResult = MessageBox.Show(tmpSQLString, "InsertSQLValue_DRV 00138", MessageBoxButtons.YesNo)
                    If newBut = DialogResult.No Then
                        Return False
                    End If
                End If
                suser.ExecuteNonQuery()

                Return True
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Write 2 SQL")
                Return False
            End Try
        End Using
    End Function


    ''' <summary>
    ''' Writes the current time, the user and three text fields into fixed columns. Unlike
    ''' InsertSQLValue_DRV, no column is skipped, so all five field names must be configured.
    ''' </summary>
    Public Function InsertSQLValue(ByVal myUser As String, _
                                   ByVal myF1 As String, ByVal myF2 As String, _
                                   ByVal myF3 As String, ByVal myRx1 As String) As Boolean

        Dim mynow As DateTime = Now

        Using SQLDatenbank As New SqlConnection(Form1.SQLConnectionstringNeu)
            Try
                SQLDatenbank.Open()

                Dim SQLCommand As SqlDataAdapter = New SqlDataAdapter
                Dim suser As SqlCommand

                suser = New SqlCommand("INSERT INTO " + Form1.SQLTable + _
                                                    " (" + Form1.SQLFieldName_Date + _
                                                    "," + Form1.SQLFieldname_User + _
                                                    "," + Form1.SQLFieldname_F1 + _
                                                    "," + Form1.SQLFieldname_F2 + _
                                                    "," + Form1.SQLFieldname_F3 + _
                                                    ") VALUES (@xDate, @xUser, @xF1, @xF2, @xF3)", _
                                        SQLDatenbank)

                suser.Parameters.AddWithValue("@xDate", mynow)
                suser.Parameters.AddWithValue("@xUser", myUser)
                suser.Parameters.AddWithValue("@xF1", myF1)
                suser.Parameters.AddWithValue("@xF2", myF2)
                suser.Parameters.AddWithValue("@xF3", myF3)

                ' Here debug mode only shows the SQL text and cannot cancel the insert.
                If Form1.BT_DebugMode.Checked Then
                    MsgBox(suser.CommandText)
                End If

                suser.ExecuteNonQuery()

                Return True
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
        End Using

    End Function


End Module
