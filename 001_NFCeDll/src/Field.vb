' Serves both as the attribute that marks model properties with column settings and as the record
' GetFields returns for each property. That record carries the column name and its current value
' for CommandSql.
Imports System.Reflection

Public Class Field
    Inherits Attribute

    Public Property FieldName As String = String.Empty
    Public Property IsPrimaryKey As Boolean = False
    Public Property FieldNFe As String = String.Empty
    Public Property NotFieldTable As Boolean = False
    Public Property FieldValue As Object

    Public Shared Function GetFields(Of T)(objectType As T) As List(Of Field)
        Dim List As List(Of Field) = New List(Of Field)
        Dim ListPropertys As List(Of PropertyInfo) = objectType.GetType.GetProperties.ToList
        For Each Prop As PropertyInfo In ListPropertys
            Dim propType As Type = Prop.PropertyType
            Dim objField As Field = Nothing

            ' Only an attribute of exactly type Field is taken. A property without one becomes a
            ' non-key column named after the property, while one marked NotFieldTable is left out.
            objField = Prop.GetCustomAttributes(True).ToList.FirstOrDefault(Function(l) l.GetType() Is GetType(Field))


            'Tratando null
            Dim ResultValue As Object = Prop.GetValue(objectType, Nothing).ConvertToNull(propType)
            'Tratando String
            If propType Is GetType(System.String) Then
                ' Apostrophes in string values become backticks before being bound.
                ResultValue = ResultValue.ToString().Replace("'", "`")
            End If


            If objField IsNot Nothing Then
                If Not objField.NotFieldTable Then
                    ' An empty FieldName falls back to the property name.
                    If objField.FieldName.Length = 0 Then
                        objField.FieldName = Prop.Name
                    End If
                    objField.FieldValue = ResultValue
                    List.Add(objField)
                End If
            Else
                List.Add(New Field With {.FieldName = Prop.Name, .FieldValue = ResultValue})
            End If
        Next

        Return List
    End Function
End Class
