' Upgrades a layout to version 2 and turns a column's string property values into typed values for
' Python. UpgradeToVersion2 moves the layout's name, prefix, postfix and sections into one new
' main level. SetColumnGlobals passes every property through GetValue and three flags through
' ConvBool, so a column's Values must hold IsAssociation, IS_NULLABLE and ISIDENTITY, or the
' lookup throws.
Namespace C3I.CodegenTools

    ''' <summary>
    ''' The layout and value functions that both the window and GenerateCode use. They stay apart
    ''' from basSupportCode, whose start creates forms, so that the command line runs with no display.
    ''' </summary>
    Module LayoutFunctions

        Public Sub UpgradeToVersion2(ByVal layout As LayoutTemplate)

            Dim mainLevel As New MainLevelTemplate
            ' Any main levels the layout already had are replaced, not kept.
            layout.MainLevels = New List(Of MainLevelTemplate)

            mainLevel.LayoutName = layout.LayoutName
            mainLevel.PostFixTemplate = layout.PostFixTemplate
            mainLevel.PrefixTemplate = layout.PrefixTemplate
            mainLevel.Sections = layout.Sections
            ' The version is raised only after the main level has been filled.
            layout.Version = 2
            layout.MainLevels.Add(mainLevel)

        End Sub

        Public Function ConvBool(ByVal value As String) As Boolean
            Dim svalue As String
            ' Matching is case-insensitive after trimming: " yes " gives True, while "Y" or "0"
            ' gives False.
            svalue = Trim(value.ToUpper)
            If svalue = "YES" Or _
               svalue = "TRUE" Or _
               svalue = "1" Then
                Return True
            Else
                Return False
            End If

        End Function

        Public Function GetValue(ByVal valueDictionary As Dictionary(Of String, PropertyValue), ByVal valueName As String) As Object

            ' A name missing from the dictionary throws rather than returning nothing.
            Dim v As String = valueDictionary(valueName).Value
            ' A comma is appended so the search only matches up to a list entry's end,
            ' case-insensitively. Any name that ends a listed entry also counts, so "Height"
            ' matches through "PixelHeight,".
            If InStr("Index,Width,MultiLine,CharWidth,CharRows,PixelWidth,PixelHeight," +
                     "MultiLine2,CharWidth2,CharRows2,PixelWidth2,PixelHeight2," +
                     "MultiLine3,CharWidth3,CharRows3,PixelWidth3,PixelHeight3," +
                     "CHARACTER_MAXIMUM_LENGTH,NUMERIC_PRECISION,NUMERIC_SCALE,ORDINAL_POSITION,",
                     valueName + ",", CompareMethod.Text) > 0 Then
                ' A non-numeric value such as "" becomes 0, and "12.6" becomes 13.
                If Not IsNumeric(v) Then
                    Return Int(0)
                Else
                    Return CInt(v)
                End If
            Else
                Return v
            End If
        End Function

        ''' <summary>
        ''' Gives field functions and a detail's logic the column's values, its flags and its types as
        ''' Python globals.
        ''' </summary>
        Public Sub SetColumnGlobals(ByVal engine As PythonEngine, ByVal column As Column)
            ' Now add in python common script vars
            For Each item As KeyValuePair(Of String, PropertyValue) In column.Values
                engine.Globals(item.Key) = GetValue(column.Values, item.Key)
            Next
            ' These are set after the loop, so a property named "FieldName" is overwritten by
            ' column.Name.
            engine.Globals("column") = column
            engine.Globals("IsPrimaryKey") = column.IsKey
            engine.Globals("IsForeignKey") = column.IsForeignKey
            engine.Globals("IsVirtualField") = column.IsVirtualField
            engine.Globals("IsAssociation") = ConvBool(column.Values("IsAssociation").Value)
            engine.Globals("IS_NULLABLE") = ConvBool(column.Values("IS_NULLABLE").Value)
            engine.Globals("ISIDENTITY") = ConvBool(column.Values("ISIDENTITY").Value)
            engine.Globals("FieldName") = column.Name
            engine.Globals("BaseDataType") = column.BaseDataType
            engine.Globals("GenericType") = column.GenericType
            engine.Globals("Ignore") = column.Ignore
            engine.Globals("NativeFieldType") = column.NativeFieldType
        End Sub

    End Module

End Namespace
