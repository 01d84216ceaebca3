' Stand-in for the maker's framework (Bridator.Framework.Base.Serv_DefBase): not the real library,
' only the members that the 740 parts call, doing their work on System.Data.
Public Class DataRowBase
    Inherits DataRow

    ''' <summary>True once a field of the row has changed while it is watched.</summary>
    Public Property AreaUpd As Boolean

    Protected Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
    End Sub

    Private Shared Function Vuoto(ByVal objValore As Object) As Boolean
        Return objValore Is Nothing OrElse IsDBNull(objValore) OrElse (TypeOf objValore Is String AndAlso CStr(objValore).Trim() = "") _
            OrElse (Not TypeOf objValore Is String AndAlso IsNumeric(objValore) AndAlso CDec(objValore) = 0)
    End Function

    ' Each read gives the type's empty value for a null cell; bolNegative TRUE negates the value.
    Public Function GetFieldString(ByVal objValore As Object, ByVal strNomeCampo As String) As String
        If objValore Is Nothing OrElse IsDBNull(objValore) Then Return ""
        Return CStr(objValore)
    End Function
    Public Function GetFieldString(Of T)(ByVal objValore As T, ByVal strNomeCampo As String) As String
        Return GetFieldString(CObj(objValore), strNomeCampo)
    End Function
    Public Function GetFieldString(ByVal column As DataColumn) As String
        Return GetFieldString(Me(column), column.ColumnName)
    End Function
    Public Function GetFieldString(ByVal strNomeCampo As String) As String
        Return GetFieldString(Me(strNomeCampo), strNomeCampo)
    End Function

    Public Function GetFieldDec(ByVal objValore As Object, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Decimal
        Dim decValore As Decimal = If(Vuoto(objValore), 0D, CDec(objValore))
        Return If(bolNegative, -decValore, decValore)
    End Function
    Public Function GetFieldDec(Of T)(ByVal objValore As T, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Decimal
        Return GetFieldDec(CObj(objValore), strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldDec(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Decimal
        Return GetFieldDec(Me(column), column.ColumnName, bolNegative)
    End Function
    Public Function GetFieldDec(ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Decimal
        Return GetFieldDec(Me(strNomeCampo), strNomeCampo, bolNegative)
    End Function

    Public Function GetFieldlong(ByVal objValore As Object, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Long
        Return CLng(GetFieldDec(objValore, strNomeCampo, bolNegative))
    End Function
    Public Function GetFieldlong(Of T)(ByVal objValore As T, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Long
        Return GetFieldlong(CObj(objValore), strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldlong(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Long
        Return GetFieldlong(Me(column), column.ColumnName, bolNegative)
    End Function
    Public Function GetFieldlong(ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Long
        Return GetFieldlong(Me(strNomeCampo), strNomeCampo, bolNegative)
    End Function

    Public Function GetFieldInt64(ByVal objValore As Object, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Long
        Return GetFieldlong(objValore, strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldInt64(Of T)(ByVal objValore As T, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Long
        Return GetFieldInt64(CObj(objValore), strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldInt64(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Long
        Return GetFieldlong(Me(column), column.ColumnName, bolNegative)
    End Function
    Public Function GetFieldInt64(ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Long
        Return GetFieldlong(Me(strNomeCampo), strNomeCampo, bolNegative)
    End Function

    Public Function GetFieldInt(ByVal objValore As Object, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Integer
        Return CInt(GetFieldDec(objValore, strNomeCampo, bolNegative))
    End Function
    Public Function GetFieldInt(Of T)(ByVal objValore As T, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Integer
        Return GetFieldInt(CObj(objValore), strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldInt(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Integer
        Return GetFieldInt(Me(column), column.ColumnName, bolNegative)
    End Function
    Public Function GetFieldInt(ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Integer
        Return GetFieldInt(Me(strNomeCampo), strNomeCampo, bolNegative)
    End Function

    Public Function GetFieldInt32(ByVal objValore As Object, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Integer
        Return GetFieldInt(objValore, strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldInt32(Of T)(ByVal objValore As T, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Integer
        Return GetFieldInt32(CObj(objValore), strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldInt32(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Integer
        Return GetFieldInt(Me(column), column.ColumnName, bolNegative)
    End Function
    Public Function GetFieldInt32(ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Integer
        Return GetFieldInt(Me(strNomeCampo), strNomeCampo, bolNegative)
    End Function

    Public Function GetFieldShort(ByVal objValore As Object, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Short
        Return CShort(GetFieldDec(objValore, strNomeCampo, bolNegative))
    End Function
    Public Function GetFieldShort(Of T)(ByVal objValore As T, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Short
        Return GetFieldShort(CObj(objValore), strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldShort(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Short
        Return GetFieldShort(Me(column), column.ColumnName, bolNegative)
    End Function
    Public Function GetFieldShort(ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Short
        Return GetFieldShort(Me(strNomeCampo), strNomeCampo, bolNegative)
    End Function

    Public Function GetFieldInt16(ByVal objValore As Object, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Short
        Return GetFieldShort(objValore, strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldInt16(Of T)(ByVal objValore As T, ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Short
        Return GetFieldInt16(CObj(objValore), strNomeCampo, bolNegative)
    End Function
    Public Function GetFieldInt16(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Short
        Return GetFieldShort(Me(column), column.ColumnName, bolNegative)
    End Function
    Public Function GetFieldInt16(ByVal strNomeCampo As String, Optional ByVal bolNegative As Boolean = False) As Short
        Return GetFieldShort(Me(strNomeCampo), strNomeCampo, bolNegative)
    End Function

    ''' <summary>
    ''' Stores varValoreNew in objValore (a cell) and in the row's column strNomeCampo; text is upper-cased while the set's UcaseString is on.
    ''' A value that differs from the cell's marks the row (AreaUpd); null, blank, 0 and False count as one same empty value.
    ''' </summary>
    Public Sub SetField(ByRef objValore As Object, ByVal varValoreNew As Object, ByVal strNomeCampo As String)
        Dim objPrima As Object = objValore
        If varValoreNew Is Nothing Then
            objValore = DBNull.Value
        ElseIf TypeOf varValoreNew Is String AndAlso Not (TypeOf Me.Table?.DataSet Is DataSetBase AndAlso Not CType(Me.Table.DataSet, DataSetBase).UcaseString) Then
            objValore = CStr(varValoreNew).ToUpper()
        Else
            objValore = varValoreNew
        End If
        If Not Object.Equals(objPrima, objValore) AndAlso Not (Vuoto(objPrima) AndAlso Vuoto(objValore)) Then AreaUpd = True
        If Me.Table IsNot Nothing AndAlso Me.Table.Columns.Contains(strNomeCampo) Then Me(strNomeCampo) = objValore
    End Sub
    Public Sub SetField(Of T)(ByRef objValore As Object, ByVal varValoreNew As T, ByVal strNomeCampo As String)
        SetField(objValore, CObj(varValoreNew), strNomeCampo)
    End Sub
    Public Sub SetField(Of T)(ByVal column As DataColumn, ByVal varValoreNew As T)
        SetField(Me(column), CObj(varValoreNew), column.ColumnName)
    End Sub
    ''' <summary>The same with the value first, as some accessors call it.</summary>
    Public Sub SetField(Of T)(ByVal varValoreNew As T, ByVal column As DataColumn)
        SetField(Me(column), CObj(varValoreNew), column.ColumnName)
    End Sub
    Public Sub SetField(ByVal column As DataColumn, ByVal varValoreNew As Object)
        SetField(Me(column), varValoreNew, column.ColumnName)
    End Sub
    Public Sub SetField(ByVal strNomeCampo As String, ByVal varValoreNew As Object)
        SetField(Me(strNomeCampo), varValoreNew, strNomeCampo)
    End Sub

    ''' <summary>The value of the row's cell in column.</summary>
    Public Property Field(ByVal column As DataColumn) As Object
        Get
            Return Me(column)
        End Get
        Set(ByVal value As Object)
            Me(column) = value
        End Set
    End Property

    ''' <summary>Called by the accessors before they read or write; nothing to check here.</summary>
    Protected Sub CheckProp()
    End Sub

    ''' <summary>A field was written through its property: the row counts as changed.</summary>
    Protected Sub OnFieldChanged(ByVal strNomeCampo As String, ByVal intOrdinal As Integer)
        AreaUpd = True
    End Sub

End Class
