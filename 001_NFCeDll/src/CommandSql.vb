' Builds parameterized insert, update and delete commands, plus a max query, from any object by
' reflection. The table name is the object's runtime type name. Column names and values come from
' Field.GetFields, and each value is bound as a parameter named "@" plus the column name. The
' commands are returned unexecuted and without a connection, so DataCommand or DAL must attach one
' and run them.
Imports System.Data

Public Class CommandSql
    Public Shared Function Insert(Of T)(objectType As T) As IDbCommand
        Dim sqlFields As New Text.StringBuilder
        Dim sqlValues As New Text.StringBuilder
        Dim Command As IDbCommand = DAL.ObjectCommand()
        Dim count As Integer = 0
        Dim listFields As List(Of Field) = Field.GetFields(objectType)

        ' The closing parenthesis is written after the field whose position equals the list count.
        ' For fields Id and Nome the text becomes "Insert Into X(Id,Nome)" followed by
        ' "Values(@Id,@Nome)".
        sqlFields.Append("Insert Into " & objectType.GetType.Name & "(")
        sqlValues.Append("Values(")

        For Each fieldItem As Field In listFields
            count += 1
            If fieldItem.NotFieldTable Then Continue For

            Dim valueAditional As Char = If(count < listFields.Count, ",", ")")
            sqlFields.Append(fieldItem.FieldName & valueAditional)
            sqlValues.Append("@" & fieldItem.FieldName & valueAditional)

            Command.Parameters.Add(DAL.ObjectParameter("@" & fieldItem.FieldName, fieldItem.FieldValue))
        Next

        ' When the last listed field was skipped, no ")" was written and both parts end in a
        ' comma. For example, A and B written and C skipped give "(A,B,", which becomes "(A,B)".
        If Not sqlFields.ToString.Contains(")") Then
            sqlFields.Remove(sqlFields.Length - 1, 1).Append(")")
            sqlValues.Remove(sqlValues.Length - 1, 1).Append(")")
        End If

        Command.CommandText = sqlFields.ToString & sqlValues.ToString
        Return Command
    End Function

    Public Shared Function Update(Of T)(objectType As T) As IDbCommand
        Dim sqlStart As New Text.StringBuilder
        Dim sqlFields As New Text.StringBuilder
        Dim sqlWhere As New Text.StringBuilder
        Dim command As IDbCommand = DAL.ObjectCommand()
        Dim _count As Byte = 0
        Dim listFields As List(Of Field) = Field.GetFields(objectType)

        sqlStart.Append("Update " & objectType.GetType.Name & " Set ")
        sqlWhere.Append("Where ")

        'Consruir where 
        For Each fieldItem As Field In listFields.Where(Function(l) l.IsPrimaryKey = True).ToList
            _count += 1

            ' Key columns are joined with " And " and the last is followed by a space, so keys Id
            ' and Serie give "Where Id = @Id And Serie = @Serie ". Only properties whose Field
            ' attribute sets IsPrimaryKey form the filter.
            Dim addValue As String = If(_count < listFields.Where(Function(l) l.IsPrimaryKey = True).ToList.Count, " And ", " ")

            sqlWhere.Append(fieldItem.FieldName & " = @" & fieldItem.FieldName & addValue)
            command.Parameters.Add(DAL.ObjectParameter("@" & fieldItem.FieldName, fieldItem.FieldValue))
        Next

        _count = 0
        'Construir fields
        For Each fieldItem As Field In listFields.Where(Function(l) l.IsPrimaryKey = False AndAlso l.NotFieldTable = False).ToList
            _count += 1

            ' Non-key columns are comma-separated and the last has a trailing space, so the final
            ' text reads like "Update X Set Nome=@Nome,Valor=@Valor Where Id = @Id ". Key
            ' parameters are added to the command before the set parameters.
            Dim addValue As Char = If(_count < listFields.Where(Function(l) l.IsPrimaryKey = False AndAlso l.NotFieldTable = False).ToList.Count, ",", " ")

            sqlFields.Append(fieldItem.FieldName & "=@" & fieldItem.FieldName & addValue)
            command.Parameters.Add(DAL.ObjectParameter("@" & fieldItem.FieldName, fieldItem.FieldValue))
        Next

        command.CommandText = sqlStart.ToString & sqlFields.ToString & sqlWhere.ToString

        Return command
    End Function

    Public Shared Function Delete(Of T)(objectType As T) As IDbCommand
        Dim sqlStart As New Text.StringBuilder
        Dim sqlWhere As New Text.StringBuilder
        Dim Command As IDbCommand = DAL.ObjectCommand()
        Dim Props As Reflection.PropertyInfo() = objectType.GetType().GetProperties()
        Dim count As Byte = 0
        Dim listFields As List(Of Field) = Field.GetFields(objectType)

        sqlStart.Append("Delete From  " & objectType.GetType.Name)
        sqlWhere.Append(" Where ")

        'Consruir where 
        For Each fieldItem As Field In listFields.Where(Function(l) l.IsPrimaryKey = True).ToList
            count += 1

            ' The filter uses only the key columns, so every row sharing those key values is
            ' removed, as in "Delete From  X Where Id = @Id ".
            Dim addValue As String = If(count < listFields.Where(Function(l) l.IsPrimaryKey = True).ToList.Count, " And ", " ")
            sqlWhere.Append(fieldItem.FieldName & " = @" & fieldItem.FieldName & addValue)
            Command.Parameters.Add(DAL.ObjectParameter("@" & fieldItem.FieldName, fieldItem.FieldValue))
        Next

        Command.CommandText = sqlStart.ToString() & sqlWhere.ToString()
        Return Command
    End Function

    Public Shared Function MaxValue(Of T)(objectType As T, field As String) As IDbCommand
        Dim Sql As New Text.StringBuilder
        Dim Command As IDbCommand = DAL.ObjectCommand()

        Sql.Append("Select ")
        ' The column name goes into the text as given rather than as a parameter, so it must be a
        ' valid column of the table. objectType is used only for its type name.
        Sql.Append("Max(" & field & ") ")
        Sql.Append("From " & objectType.GetType.Name & " ")

        Command.CommandText = Sql.ToString()
        Return Command
    End Function
End Class
