' Runs the commands built by CommandSql through DAL and maps query results back onto objects by
' matching column names to property names. ListT and Find take a ready command, usually a select,
' and fill new T instances through reflection.
Imports System.Data

Public Class DataCommand
    Public Shared Function Insert(Of T)(objectType As T) As Integer
        Return DAL.ExecuteNonQuery(CommandSql.Insert(objectType))
    End Function

    Public Shared Function Update(Of T)(objectType As T) As Integer
        Return DAL.ExecuteNonQuery(CommandSql.Update(objectType))
    End Function

    Public Shared Function Delete(Of T)(objectType As T) As Integer
        Return DAL.ExecuteNonQuery(CommandSql.Delete(objectType))
    End Function

    ''' <summary>
    ''' Returns the scalar as Object. On an empty table MAX yields NULL, which arrives as DBNull.
    ''' </summary>
    Public Shared Function MaxValue(Of T)(objectType As T, field As String)
        Return DAL.ExecuteScalar(CommandSql.MaxValue(objectType, field))
    End Function

    ''' <summary>
    ''' Returns the delete command unexecuted, for example so it can be batched with others in
    ''' DAL.ExecuteListCommand.
    ''' </summary>
    Public Shared Function CommandDelete(Of T)(objectType As T) As IDbCommand
        Return CommandSql.Delete(objectType)
    End Function

	''' <summary>
	''' Recuperar lista de objetos sempre 
	''' passar como comando uma string formada por um DataReader
	''' </summary>
	Public Shared Function ListT(Of T As {Class, New})(command As IDbCommand) As List(Of T)
		Dim objList As New List(Of T)

		Using rdr As IDataReader = DAL.GetDataReader(command)
			If rdr IsNot Nothing Then

				While rdr.Read

					Dim objType As T = New T()

					For i As Integer = 0 To rdr.FieldCount - 1

						' Columns with no public property of the same name are ignored, and DBNull
						' becomes Nothing. A value whose type doesn't fit the property makes
						' SetValue throw.
						Dim propInfo As Reflection.PropertyInfo = GetType(T).GetProperty(rdr.GetName(i))
						If propInfo IsNot Nothing Then
							propInfo.SetValue(objType, If(rdr(i) Is DBNull.Value, Nothing, rdr(i)), Nothing)
						End If

					Next
					objList.Add(objType)

				End While

			End If
		End Using
		command.Dispose()
		Return objList
	End Function

	Public Shared Function Find(Of T As {Class, New})(cmd As IDbCommand) As T
		Dim objList As New List(Of T)
		' The same instance is filled by every row, so with two rows the result carries the second
		' row's values. With no rows, Nothing is returned.
		Dim objType As T = New T()
		Using rdr As IDataReader = DAL.GetDataReader(cmd)

			If rdr IsNot Nothing Then

				While rdr.Read

					For i As Integer = 0 To rdr.FieldCount - 1

                        Dim propInfo As Reflection.PropertyInfo = GetType(T).GetProperty(rdr.GetName(i))
                        If propInfo IsNot Nothing Then
                            propInfo.SetValue(objType, If(rdr(i) Is DBNull.Value, Nothing, rdr(i)), Nothing)
                        End If

                    Next

                    objList.Add(objType)

                End While

            End If
        End Using

        cmd.Dispose()

        If objList.Count > 0 Then
            Return objList(0)
        Else
            Return Nothing
        End If

    End Function

End Class
