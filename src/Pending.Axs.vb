' PLACEHOLDER (issue 5/6 helper replaces this file with the AXS module and forms, then deletes it)
Module PendingAxs
    Public AXS_Ip As String
    Public AXS_Port As String
    Public mainAXSconnected As Boolean
    Public ExceptionMessageAXS As String
    Public Sub DisconnectAXS()
    End Sub
    Public Sub GetAxsBlocks()
    End Sub
    Public Function GetIsFieldWrite(ByVal axsFieldNum As Integer) As Integer
        Return 0
    End Function
    Public Function WriteFieldWithString(ByVal block As Integer, ByVal field As Integer, ByVal text As String) As Integer
        Return -1
    End Function
End Module
Public Class AxsFieldItem
    Public AXSFieldNum As Integer
    Public FieldName As String
    Public Value As String
    Public RawData As Integer
End Class
Public Class AxsBlockItem
    Public StartAddress As Integer
    Public fieldsInBlock As Integer
End Class
Module GetfieldData
    Public aryBlockDatafields As New List(Of AxsBlockItem)
    Public B1aryfieldsDataFields, B2aryfieldsDataFields, B3aryfieldsDataFields, B4aryfieldsDataFields, B5aryfieldsDataFields, B6aryfieldsDataFields, B7aryfieldsDataFields, B8aryfieldsDataFields, B9aryfieldsDataFields, B10aryfieldsDataFields As New List(Of AxsFieldItem)
End Module
Module GetFieldDataClass
    Public Function GetfieldData(ByVal blockIndex As Integer, ByVal startAddress As Integer, ByVal fieldCount As Integer) As Integer
        Return -1
    End Function
End Module
Module MainUpdateAxs
    Public OB_Control_Block As Integer
End Module
Public Class WriteAWarningDialog
    Inherits Form
End Class
Public Class WriteDataAXSDialog
    Inherits Form
    Public Wblock As Integer
    Public WAxsFieldNum As Integer
    Public WFieldName As String
    Public Wrawval As Integer
    Public Wfieldval As String
End Class
