Imports MetroFramework
Public Class Home
    ''' <summary>
    ''' Parameters, SQL, Prefix_SQL and Where are Convert's working strings, kept as fields so they
    ''' persist between clicks; Convert resets Parameters each time but rewrites Prefix_SQL only in
    ''' its Insert and Update branches.
    ''' </summary>
    Dim Parameters As String
    Dim SQL As String
    Dim Prefix_SQL As String
    Dim Where As String
    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        comb_QueryType.Text = "Insert"
    End Sub

    Private Sub cmd_Convert_Click(sender As Object, e As EventArgs) Handles cmd_Convert.Click
        If txt_SQL.Text = "" Then
            MessageBox.Show("field (SQL) is empty...", "ERROR!", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If
        ' Insert needs a column; Update needs one to set and the last one as its WHERE key.
        If list_RemoveColumn.Items.Count <= comb_QueryType.SelectedIndex Then
            MessageBox.Show("field (Columns Remove) has too few columns...", "ERROR!", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If
        Convert()
    End Sub
    Private Sub txt_SQL_TextChanged(sender As Object, e As EventArgs) Handles txt_SQL.TextChanged
        ' Errors here are swallowed and execution resumes at the next statement, so SQL still
        ' being typed raises no exception, such as text with no ")" where RemoveAfterChar throws.
        On Error Resume Next
        list_RemoveColumn.Items.Clear()

        ' Only the text before the first "(" is searched, so a VALUES list is not read as the name.
        txt_TableName.Text = Between(Before(txt_SQL.Text, "(") & "(", "INTO", "(").Trim

        ' RemoveAfterChar drops the first ")" and all after it, so " )" is appended to give
        ' Between a closing mark to stop at.
        Dim Sql_End As String = RemoveAfterChar(txt_SQL.Text, ")") & " )"
        ' For "INSERT INTO Users (Id, Name) VALUES (1, 2)", the table name becomes "Users",
        ' Sql_End is "INSERT INTO Users (Id, Name )" and Columns is "Id, Name ", which the loop
        ' splits and trims into the items Id and Name.
        Dim Columns As String = Between(Sql_End, "(", ")")

        Dim ItemArray As String() = Columns.Split(","c)
        For Each data As String In ItemArray
            list_RemoveColumn.Items.Add(data.Trim)
        Next

    End Sub

    Private Sub list_RemoveColumn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles list_RemoveColumn.SelectedIndexChanged
        ' The event also fires when the selection is cleared, as after the RemoveAt below, and
        ' then there is no item to ask about.
        If list_RemoveColumn.SelectedItem Is Nothing Then
            Exit Sub
        End If

        Dim DeleteItem = MessageBox.Show("Do you want delete item?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If DeleteItem = DialogResult.Yes Then
            ' A removed column is left out of the procedure Convert builds; the removal lasts only
            ' until the SQL text or query type changes, because both refill the list.
            list_RemoveColumn.Items.RemoveAt(list_RemoveColumn.SelectedIndex)
        Else
            Exit Sub
        End If
    End Sub

    Sub Convert()
        ' del holds one double-quote character, used to write string literals into the generated
        ' code.
        Dim del As String = """"

        Parameters = ""
        ' Parameters becomes each listed column followed by ", ", e.g. "Id, Name, ".
        For Each i In list_RemoveColumn.Items
            Parameters = Parameters & i.ToString & ", "
        Next

        ' Index 0 writes an Insert procedure that takes every listed column as a parameter and
        ' splices each value into the statement inside single quotes.
        If comb_QueryType.SelectedIndex = 0 Then
            ' Removes the trailing ", ".
            Parameters = Parameters.Remove(Parameters.LastIndexOf(","))
            ' For "Id, Name" these two lines give ('" & Id & "','" & Name & "'), which is appended
            ' after VALUES.
            SQL = Parameters.Replace(", ", " & " & del & "','" & del & " & ")
            SQL = "('" & del & " & " & SQL & " & " & del & "')"

            Prefix_SQL = "Public Sub Insert_" & txt_TableName.Text & " (" & Parameters & " ) " & vbCrLf
            Prefix_SQL &= "Dim mySQL As String" & vbCrLf
            Prefix_SQL &= "    mySQL = " & del & "INSERT INTO " & txt_TableName.Text & " " & del & vbCrLf
            Prefix_SQL &= "    mySQL = mySQL & " & del & "(" & Parameters & ")" & del & vbCrLf
            Prefix_SQL &= "    mySQL = mySQL & " & del & " VALUES " & del & vbCrLf
            Prefix_SQL &= "    mySQL = mySQL & " & del & SQL & del & vbCrLf
            Prefix_SQL &= "    CurrentDb.Execute mySQL" & vbCrLf
            Prefix_SQL &= "End Sub"

        ElseIf comb_QueryType.SelectedIndex = 1 Then
            ' Index 1 writes an Update procedure: every column is a parameter, all but the last go
            ' into SET, and the last becomes the WHERE key.
            Parameters = Parameters.Remove(Parameters.LastIndexOf(","))
            ' For plain column names without double quotes neither replacement matches, and
            ' Parameters stays as it is.
            Parameters = Parameters.Replace(del & ",", " & " & del & "'," & del & " & " & del).Replace("& " & del & " ", "& " & del)
            Dim SetArray = Parameters.Split(","c)
            Dim setString As String = ""
            For Each item In SetArray
                ' Each column adds "Col ='" & Col & "'," & , so every SET value is quoted.
                setString &= del & item.Trim & " ='" & del & " & " & item.Trim & " & " & del & "'," & del & " & "
            Next
            ' For columns Name, Age, Id the loop ends in "'," & ; dropping the last five
            ' characters and then everything from the last comma cuts off the whole Id clause,
            ' leaving "Name ='" & Name & "'," & "Age ='" & Age & "'" once del is appended.
            setString = setString.Substring(0, setString.Length - 5) 'النهاية
            setString = setString.Remove(setString.LastIndexOf(",")) & del


            SQL = Parameters.Replace(", ", " & " & del & "','" & del & " & ")
            SQL = "('" & del & " & " & SQL & " & " & del & "')"

            ' Where takes the text after the last comma, Id in the same example, and the WHERE
            ' line compares it unquoted, as Id =" & Id.
            Where = Parameters.Substring(Parameters.LastIndexOf(",") + 1).Trim
            Prefix_SQL = "Public Sub Update_" & txt_TableName.Text & " ( " & Parameters & " ) " & vbCrLf
            Prefix_SQL &= "Dim mySQL As String" & vbCrLf
            Prefix_SQL &= "    mySQL = " & del & "UPDATE " & txt_TableName.Text & " SET " & del & vbCrLf
            Prefix_SQL &= "    mySQL = mySQL & " & setString & vbCrLf
            Prefix_SQL &= "    mySQL = mySQL & " & del & " WHERE " & del & vbCrLf
            Prefix_SQL &= "    mySQL = mySQL & " & del & Where & " =" & del & " & " & Where & vbCrLf
            Prefix_SQL &= "    CurrentDb.Execute mySQL" & vbCrLf
            Prefix_SQL &= "End Sub"

        End If

        ' The generated text is shown, copied to the clipboard and then confirmed with a message
        ' box.
        txt_VBA.Text = Prefix_SQL

        Clipboard.SetText(txt_VBA.Text)

        MetroMessageBox.Show(Me, "... تم نسخ الكود بنجاح", "عملية ناجحة", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    ''' <summary>
    ''' For example, RemoveAfterChar("a(b)c", ")") returns "a(b".
    ''' </summary>
    Public Function RemoveAfterChar(ByVal txt As String, ByVal value As String) As String
        ' Keeps the text before the first match; throws when value is missing.
        Dim end_at As Integer = txt.IndexOf(value)
        Return txt.Substring(0, end_at)
    End Function

    Public Function RemoveBeforeChar(ByVal txt As String, ByVal value As String) As String
        ' Returns the text after the first match; when value is absent IndexOf gives -1, so the
        ' whole string comes back.
        Return txt.Substring(txt.IndexOf(value) + 1)
    End Function

    ''' <summary>
    ''' Returns the text from the end of the first a to the start of the last b, so
    ''' Between("(x)(y)", "(", ")") gives "x)(y"; it returns "" when either mark is missing or they
    ''' overlap.
    ''' </summary>
    Public Function Between(ByVal value As String, ByVal a As String, ByVal b As String) As String

        Dim posA As Integer = value.IndexOf(a)
        Dim posB As Integer = value.LastIndexOf(b)
        If posA = -1 Then
            Return ""
        End If
        If posB = -1 Then
            Return ""
        End If
        Dim adjustedPosA As Integer = posA + a.Length
        If adjustedPosA >= posB Then
            Return ""
        End If
        Return value.Substring(adjustedPosA, posB - adjustedPosA)
    End Function

    Public Function Before(ByVal value As String, ByVal a As String) As String
        ' Returns the text before the first a, or "" when a is absent.
        Dim posA As Integer = value.IndexOf(a)
        If posA = -1 Then
            Return ""
        End If
        Return value.Substring(0, posA)
    End Function
    Public Function After(ByVal value As String, ByVal a As String) As String
        ' Returns the text after the last a, or "" when a is absent or ends the string.
        Dim posA As Integer = value.LastIndexOf(a)
        If posA = -1 Then
            Return ""
        End If
        Dim adjustedPosA As Integer = posA + a.Length
        If adjustedPosA >= value.Length Then
            Return ""
        End If
        Return value.Substring(adjustedPosA)
    End Function

    Private Sub MetroLabel11_Click(sender As Object, e As EventArgs) Handles MetroLabel11.Click
        Dim url As String = "https://www.forum.example/ib"
        System.Diagnostics.Process.Start(url)
    End Sub

    Private Sub MetroLabel13_Click(sender As Object, e As EventArgs) Handles MetroLabel13.Click
        Dim url As String = "https://t.me/s/example_author"
        System.Diagnostics.Process.Start(url)
    End Sub

    Private Sub comb_QueryType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comb_QueryType.SelectedIndexChanged
        ' Reparsing rebuilds the column list, so switching query type also brings back columns
        ' removed by hand.
        txt_SQL_TextChanged(sender, e)
    End Sub
End Class
