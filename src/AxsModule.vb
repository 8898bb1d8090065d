Imports System.Net.Sockets
Imports Modbus.Device

''' <summary>
''' The Outback AXS port: one kept Modbus TCP connection (unit 1), the SunSpec block chain that
''' starts after "SunS" at wire address 40000, and the fields of each block model as AxsModels.csv
''' lists them. Failures set ExceptionMessageAXS and drop the connection, so the next call connects
''' again.
''' </summary>
Public Module AxsModule
    Public AXS_Ip As String
    Public AXS_Port As String
    Public mainAXSconnected As Boolean
    Public ExceptionMessageAXS As String

    Private axsClient As TcpClient
    Private axsMaster As ModbusIpMaster

    ''' <summary>One field of the table; Offset is its register in the block, the ID being 0.</summary>
    Friend Class AxsFieldDef
        Public Num, Model, Offset, Size As Integer
        Public Name, Type, ScaleName, RW As String
    End Class
    Private AxsDefs As List(Of AxsFieldDef)
    Friend ReadOnly AxsModelNames As New Dictionary(Of Integer, String)

    ''' <summary>The field table, read from the program folder on first use.</summary>
    Friend Function Defs() As List(Of AxsFieldDef)
        If AxsDefs IsNot Nothing Then Return AxsDefs
        Dim list As New List(Of AxsFieldDef)
        Dim model, num, offset As Integer
        For Each line In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AxsModels.csv"))
            Dim p = line.Split(","c)
            If line.StartsWith("#") Then Continue For
            If Char.IsDigit(line(0)) Then   ' model,first field number,block name
                model = CInt(p(0))
                num = CInt(p(1))
                offset = 0
                AxsModelNames(model) = p(2)
            Else
                ' A string(n) takes n / 2 registers, a 32-bit number two, the rest one.
                Dim d As New AxsFieldDef With {.Num = num, .Model = model, .Offset = offset, .Name = p(0), .Type = p(1), .ScaleName = p(2), .RW = p(3)}
                d.Size = If(d.Type.StartsWith("string"), CInt(Val(d.Type.Substring(7))) \ 2, If(d.Type.EndsWith("32"), 2, 1))
                list.Add(d)
                num += 1
                offset += d.Size
            End If
        Next
        AxsDefs = list
        Return AxsDefs
    End Function

    Private Sub ConnectAXS()
        If mainAXSconnected Then Exit Sub
        axsClient = New TcpClient(AXS_Ip, CInt(Val(AXS_Port)))
        axsMaster = ModbusIpMaster.CreateIp(axsClient)
        axsMaster.Transport.ReadTimeout = 2000
        mainAXSconnected = True
    End Sub

    Public Sub DisconnectAXS()
        If axsClient IsNot Nothing Then axsClient.Close()
    End Sub

    Friend Function AxsFailed(ByVal ex As Exception) As Integer
        ExceptionMessageAXS = "Error occurred, ErrorCode: " & ex.Message
        DisconnectAXS()
        mainAXSconnected = False
        Return -1
    End Function

    Private Function ReadAxs(ByVal address As Integer, ByVal count As Integer) As UShort()
        ConnectAXS()
        Dim regs(count - 1) As UShort
        ' A request takes at most 125 registers, so the 422 of the gateway block take four.
        For done = 0 To count - 1 Step 125
            Dim n = Math.Min(125, count - done)
            Array.Copy(axsMaster.ReadHoldingRegisters(1, CUShort(address + done), CUShort(n)), 0, regs, done, n)
        Next
        Return regs
    End Function

    ''' <summary>A whole block, ID and length registers included.</summary>
    Friend Function ReadBlock(ByVal start As Integer) As UShort()
        Return ReadAxs(start, ReadAxs(start + 1, 1)(0) + 2)
    End Function

    ''' <summary>The power of ten a field's value is scaled by, from its block's scale factor field.</summary>
    Friend Function ScaleOf(ByVal d As AxsFieldDef, ByVal regs As UShort()) As Integer
        If d.ScaleName = "" Then Return 0
        Return ToShort(regs(Defs().First(Function(f) f.Model = d.Model And f.Name = d.ScaleName).Offset))
    End Function

    ''' <summary>
    ''' Walks the block chain from the first block after "SunS" to the end block (ID 65535), filling
    ''' aryBlockDatafields (item 0 the first block), the Device Block List grid and OB_Control_Block.
    ''' </summary>
    Public Sub GetAxsBlocks()
        Dim grid = TabedDatamain.DevBlockTableDataGridView
        Try
            Dim marker = ReadAxs(40000, 2)
            If marker(0) <> &H5375 Or marker(1) <> &H6E53 Then Throw New Exception("No SunS at " & AXS_Ip & ":" & AXS_Port)
            aryBlockDatafields.Clear()
            grid.Rows.Clear()
            OB_Control_Block = 0
            Dim address = 40002
            Do
                Dim head = ReadAxs(address, 2)
                If head(0) = &HFFFF Then Exit Do
                If head(0) = 64120 Then OB_Control_Block = aryBlockDatafields.Count
                ' Fields the table has beyond the block's length are left out.
                Dim n = Defs().Where(Function(d) d.Model = head(0) And d.Offset + d.Size <= head(1) + 2).Count
                aryBlockDatafields.Add(New AxsBlockItem With {.BlockID = head(0), .StartAddress = address, .fieldsInBlock = n})
                grid.Rows.Add(aryBlockDatafields.Count, head(0), If(AxsModelNames.ContainsKey(head(0)), AxsModelNames(head(0)), ""), address, address + head(1) + 1, n)
                address += head(1) + 2
            Loop
            ExceptionMessageAXS = ""
        Catch ex As Exception
            AxsFailed(ex)
        End Try
    End Sub

    ''' <summary>1 when the field with this AXS field number can be written, else 0.</summary>
    Public Function GetIsFieldWrite(ByVal axsFieldNum As Integer) As Integer
        Return If(Defs().Exists(Function(d) d.Num = axsFieldNum And d.RW.Contains("W")), 1, 0)
    End Function

    ''' <summary>
    ''' Writes a field of a block (0-based as in aryBlockDatafields) from text: a number as the grids
    ''' show it, scaled (52.6 with a scale factor of -1 writes 526), or a string. 0, or -1 on failure
    ''' (text that is not a number, for a numeric field, writes nothing).
    ''' </summary>
    Public Function WriteFieldWithString(ByVal block As Integer, ByVal field As Integer, ByVal text As String) As Integer
        Try
            Dim start = aryBlockDatafields(block).StartAddress
            Dim d = Defs().First(Function(f) f.Num = field)
            Dim regs(d.Size - 1) As UShort
            If d.Type.StartsWith("string") Then
                text = text.PadRight(d.Size * 2, Chr(0))
                For i = 0 To d.Size - 1
                    regs(i) = CUShort(Asc(text(2 * i)) << 8 Or Asc(text(2 * i + 1)))
                Next
            Else
                If Not IsNumeric(text) Then ExceptionMessageAXS = "Error: Not A Number: " & text : Return -1
                Dim raw = CLng(Math.Round(Val(text) / 10 ^ ScaleOf(d, ReadBlock(start)))) And &HFFFFFFFFL
                regs(d.Size - 1) = CUShort(raw And &HFFFF)
                If d.Size = 2 Then regs(0) = CUShort(raw >> 16)
            End If
            ConnectAXS()
            axsMaster.WriteMultipleRegisters(1, CUShort(start + d.Offset), regs)
            Return 0
        Catch ex As Exception
            Return AxsFailed(ex)
        End Try
    End Function

End Module

Public Class AxsFieldItem
    Public AXSFieldNum As Integer
    Public FieldName As String
    Public Value As String
    Public RawData As Long
End Class

Public Class AxsBlockItem
    Public BlockID As Integer
    Public StartAddress As Integer
    Public fieldsInBlock As Integer
End Class

Module GetfieldData
    Public aryBlockDatafields As New List(Of AxsBlockItem)
    Public B1aryfieldsDataFields, B2aryfieldsDataFields, B3aryfieldsDataFields, B4aryfieldsDataFields, B5aryfieldsDataFields, B6aryfieldsDataFields, B7aryfieldsDataFields, B8aryfieldsDataFields, B9aryfieldsDataFields, B10aryfieldsDataFields As New List(Of AxsFieldItem)
End Module

Module GetFieldDataClass
    ''' <summary>
    ''' Reads block blockIndex (0 to 9) into B{blockIndex + 1}aryfieldsDataFields, item n being field
    ''' n (item 0 unused), and into the grid of its tab. -1 when the read fails.
    ''' </summary>
    Public Function GetfieldData(ByVal blockIndex As Integer, ByVal startAddress As Integer, ByVal fieldCount As Integer) As Integer
        Try
            Dim list = {B1aryfieldsDataFields, B2aryfieldsDataFields, B3aryfieldsDataFields, B4aryfieldsDataFields, B5aryfieldsDataFields, B6aryfieldsDataFields, B7aryfieldsDataFields, B8aryfieldsDataFields, B9aryfieldsDataFields, B10aryfieldsDataFields}(blockIndex)
            Dim grid = CType(TabedDatamain.Controls.Find("Block" & blockIndex + 1 & "DataGridView", True)(0), DataGridView)
            Dim regs = ReadBlock(startAddress)
            list.Clear()
            list.Add(New AxsFieldItem)
            grid.Rows.Clear()
            For Each d In Defs().Where(Function(f) f.Model = regs(0)).Take(fieldCount)
                Dim item As New AxsFieldItem With {.AXSFieldNum = d.Num, .FieldName = d.Name}
                If d.Type.StartsWith("string") Then
                    ' Two characters a register, high byte first, up to the first zero.
                    For i = d.Offset To d.Offset + d.Size - 1
                        item.Value &= Chr(regs(i) >> 8) & Chr(regs(i) And &HFF)
                    Next
                    item.Value = item.Value.Split(Chr(0))(0)
                Else
                    item.RawData = If(d.Size = 2, CLng(regs(d.Offset)) << 16 Or regs(d.Offset + 1), If(d.Type = "int16", ToShort(regs(d.Offset)), regs(d.Offset)))
                    item.Value = CStr(item.RawData * CDec(10 ^ ScaleOf(d, regs)))
                End If
                list.Add(item)
                grid.Rows.Add(list.Count - 1, d.Name, item.Value, "Write", d.Num, startAddress + d.Offset, item.RawData, blockIndex + 1)
            Next
            Return 0
        Catch ex As Exception
            Return AxsFailed(ex)
        End Try
    End Function
End Module

Module MainUpdateAxs
    ''' <summary>The place in aryBlockDatafields of the OutBack system control block 64120, 0 when none.</summary>
    Public OB_Control_Block As Integer
End Module
