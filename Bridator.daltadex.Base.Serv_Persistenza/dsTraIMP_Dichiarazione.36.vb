' Gives the _IMP_072Row data row typed properties over the columns of its dtIMP_072 table, so
' callers read and write fields by name instead of through the untyped DataRow indexer. Every
' getter fetches the raw value with Me(column), then hands it, with the column's name, to a
' base-class helper picked by the property type: GetFieldlong, GetFieldDec, GetFieldString or
' GetFieldInt. Every setter passes the column's current raw value, the new value and the column
' name to SetField. Most Long and Decimal properties come in pairs: a read-write form that passes
' False as the helper's last argument, and a read-only overload that lets the caller choose that
' Boolean.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.Common

Partial Public Class dsTraIMP_Dichiarazione
    Inherits DataSetBase

#Region "Class _IMP_072Row"
    Partial Public Class _IMP_072Row
        Inherits DataRowBase

#Region "Accesso ai Campi e Normalizzazione"
    ''' <summary>
    ''' Parameterless read-write form. Its getter fixes the helper's Boolean argument at False, so a
    ''' caller who needs True must use the overload below. Its setter writes through SetField and
    ''' passes the column's current value and its name along with the new value.
    ''' </summary>
    Public Property F121_Tras_Ante() As Long
      Get
        ' Me(column) is the DataRow indexer that takes a DataColumn object, so the lookup goes by
        ' column object. The column name travels separately to the helper.
        Return Me.GetFieldlong(Me(Me.dtIMP_072.F121_Tras_AnteColumn), Me.dtIMP_072.F121_Tras_AnteColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIMP_072.F121_Tras_AnteColumn), Value, Me.dtIMP_072.F121_Tras_AnteColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload that differs from the property above only by its Boolean parameter. VB
    ''' binds row.F121_Tras_Ante(True) here and row.F121_Tras_Ante to the read-write form. Both
    ''' forms read the same column, so they see the same stored value and differ only in the flag
    ''' forwarded to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property F121_Tras_Ante(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.F121_Tras_AnteColumn), Me.dtIMP_072.F121_Tras_AnteColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern as F121_Tras_Ante, but bound to F121_Tras_DalColumn. The getter passes False,
    ''' and the overload below forwards the caller's flag.
    ''' </summary>
    Public Property F121_Tras_Dal() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.F121_Tras_DalColumn), Me.dtIMP_072.F121_Tras_DalColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIMP_072.F121_Tras_DalColumn), Value, Me.dtIMP_072.F121_Tras_DalColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Forwards bolNegative unchanged. Passing False gives exactly what the parameterless getter
    ''' returns.
    ''' </summary>
    Public ReadOnly Property F121_Tras_Dal(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.F121_Tras_DalColumn), Me.dtIMP_072.F121_Tras_DalColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Long column read through GetFieldlong with False. Assignments go through SetField like the
    ''' other setters.
    ''' </summary>
    Public Property ReddAttTrasfTerr() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddAttTrasfTerrColumn), Me.dtIMP_072.ReddAttTrasfTerrColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIMP_072.ReddAttTrasfTerrColumn), Value, Me.dtIMP_072.ReddAttTrasfTerrColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Flag-taking read of ReddAttTrasfTerrColumn. There is no setter here, so writes must use the
    ''' parameterless property.
    ''' </summary>
    Public ReadOnly Property ReddAttTrasfTerr(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.ReddAttTrasfTerrColumn), Me.dtIMP_072.ReddAttTrasfTerrColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' String column. GetFieldString takes only the raw value and the column name, so string
    ''' properties have no Boolean overload.
    ''' </summary>
    Public Property VarDimCod97() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIMP_072.VarDimCod97Column), Me.dtIMP_072.VarDimCod97Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIMP_072.VarDimCod97Column), Value, Me.dtIMP_072.VarDimCod97Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Long counterpart stored beside the string column above, in its own VarDimVal97Column. It
    ''' follows the usual getter and setter pair.
    ''' </summary>
    Public Property VarDimVal97() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal97Column), Me.dtIMP_072.VarDimVal97Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIMP_072.VarDimVal97Column), Value, Me.dtIMP_072.VarDimVal97Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Flag-taking read of VarDimVal97Column.
    ''' </summary>
    Public ReadOnly Property VarDimVal97(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.VarDimVal97Column), Me.dtIMP_072.VarDimVal97Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal columns use GetFieldDec, with the same argument order as GetFieldlong: raw value,
    ''' column name, then the Boolean. False is fixed here.
    ''' </summary>
    Public Property EccROLTrasf() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.EccROLTrasfColumn), Me.dtIMP_072.EccROLTrasfColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.EccROLTrasfColumn), Value, Me.dtIMP_072.EccROLTrasfColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Forwards the caller's flag to GetFieldDec for EccROLTrasfColumn.
    ''' </summary>
    Public ReadOnly Property EccROLTrasf(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.EccROLTrasfColumn), Me.dtIMP_072.EccROLTrasfColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' ROL_c3 to ROL_c7 and the matching ROL_RV69_ columns are Decimal, and each has its own
    ''' column. Each one follows the same read-write plus read-only overload pattern, so changing
    ''' the type of one column means changing both of its properties.
    ''' </summary>
    Public Property ROL_c4() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c4Column), Me.dtIMP_072.ROL_c4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_c4Column), Value, Me.dtIMP_072.ROL_c4Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Flag-taking read of ROL_c4Column.
    ''' </summary>
    Public ReadOnly Property ROL_c4(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c4Column), Me.dtIMP_072.ROL_c4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Separate column from ROL_c4. Writing one does not touch the other.
    ''' </summary>
    Public Property ROL_RV69_c4() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c4Column), Me.dtIMP_072.ROL_RV69_c4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_RV69_c4Column), Value, Me.dtIMP_072.ROL_RV69_c4Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_RV69_c4(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c4Column), Me.dtIMP_072.ROL_RV69_c4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal read-write accessor for ROL_c5Column, with False fixed in the getter.
    ''' </summary>
    Public Property ROL_c5() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c5Column), Me.dtIMP_072.ROL_c5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_c5Column), Value, Me.dtIMP_072.ROL_c5Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_c5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c5Column), Me.dtIMP_072.ROL_c5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal read-write accessor for ROL_RV69_c5Column.
    ''' </summary>
    Public Property ROL_RV69_c5() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c5Column), Me.dtIMP_072.ROL_RV69_c5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_RV69_c5Column), Value, Me.dtIMP_072.ROL_RV69_c5Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_RV69_c5(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c5Column), Me.dtIMP_072.ROL_RV69_c5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal read-write accessor for ROL_c6Column.
    ''' </summary>
    Public Property ROL_c6() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c6Column), Me.dtIMP_072.ROL_c6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_c6Column), Value, Me.dtIMP_072.ROL_c6Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_c6(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c6Column), Me.dtIMP_072.ROL_c6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal read-write accessor for ROL_RV69_c6Column.
    ''' </summary>
    Public Property ROL_RV69_c6() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c6Column), Me.dtIMP_072.ROL_RV69_c6Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_RV69_c6Column), Value, Me.dtIMP_072.ROL_RV69_c6Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_RV69_c6(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c6Column), Me.dtIMP_072.ROL_RV69_c6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal read-write accessor for ROL_c7Column.
    ''' </summary>
    Public Property ROL_c7() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c7Column), Me.dtIMP_072.ROL_c7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_c7Column), Value, Me.dtIMP_072.ROL_c7Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_c7(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c7Column), Me.dtIMP_072.ROL_c7Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal read-write accessor for ROL_RV69_c7Column.
    ''' </summary>
    Public Property ROL_RV69_c7() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c7Column), Me.dtIMP_072.ROL_RV69_c7Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_RV69_c7Column), Value, Me.dtIMP_072.ROL_RV69_c7Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_RV69_c7(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c7Column), Me.dtIMP_072.ROL_RV69_c7Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Declared after the c4 to c7 group. Member order has no effect on overload resolution or on
    ''' which column each property binds to.
    ''' </summary>
    Public Property ROL_c3() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c3Column), Me.dtIMP_072.ROL_c3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_c3Column), Value, Me.dtIMP_072.ROL_c3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_c3(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_c3Column), Me.dtIMP_072.ROL_c3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal read-write accessor for ROL_RV69_c3Column. Its flag-taking overload follows.
    ''' </summary>
    Public Property ROL_RV69_c3() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c3Column), Me.dtIMP_072.ROL_RV69_c3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dtIMP_072.ROL_RV69_c3Column), Value, Me.dtIMP_072.ROL_RV69_c3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ROL_RV69_c3(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dtIMP_072.ROL_RV69_c3Column), Me.dtIMP_072.ROL_RV69_c3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AdesCNM4Per through AdesCNM1Per are four independent string columns, each read with
    ''' GetFieldString and written with SetField. None of them has a Boolean overload.
    ''' </summary>
    Public Property AdesCNM4Per() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIMP_072.AdesCNM4PerColumn), Me.dtIMP_072.AdesCNM4PerColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIMP_072.AdesCNM4PerColumn), Value, Me.dtIMP_072.AdesCNM4PerColumn.ColumnName)
      End Set
    End Property

    Public Property AdesCNM3Per() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIMP_072.AdesCNM3PerColumn), Me.dtIMP_072.AdesCNM3PerColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIMP_072.AdesCNM3PerColumn), Value, Me.dtIMP_072.AdesCNM3PerColumn.ColumnName)
      End Set
    End Property

    Public Property AdesCNM2Per() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIMP_072.AdesCNM2PerColumn), Me.dtIMP_072.AdesCNM2PerColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIMP_072.AdesCNM2PerColumn), Value, Me.dtIMP_072.AdesCNM2PerColumn.ColumnName)
      End Set
    End Property

    Public Property AdesCNM1Per() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIMP_072.AdesCNM1PerColumn), Me.dtIMP_072.AdesCNM1PerColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIMP_072.AdesCNM1PerColumn), Value, Me.dtIMP_072.AdesCNM1PerColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' String column accessed like the other string fields. Its value is passed to SetField
    ''' unchanged.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIMP_072.Sys_NumArcColumn), Me.dtIMP_072.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIMP_072.Sys_NumArcColumn), Value, Me.dtIMP_072.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Integer column read through GetFieldInt, which, like GetFieldString, takes only the raw
    ''' value and the column name.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dtIMP_072.Sys_IdentityColumn), Me.dtIMP_072.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dtIMP_072.Sys_IdentityColumn), Value, Me.dtIMP_072.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Integer column following the same GetFieldInt and SetField pattern as Sys_Identity.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dtIMP_072.Sys_NumDicColumn), Me.dtIMP_072.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dtIMP_072.Sys_NumDicColumn), Value, Me.dtIMP_072.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Long column with the usual pair. The getter passes False, and the overload below passes the
    ''' caller's flag.
    ''' </summary>
    Public Property S100_c4() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.S100_c4Column), Me.dtIMP_072.S100_c4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dtIMP_072.S100_c4Column), Value, Me.dtIMP_072.S100_c4Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Flag-taking read of S100_c4Column.
    ''' </summary>
    Public ReadOnly Property S100_c4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.S100_c4Column), Me.dtIMP_072.S100_c4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Unlike most Long properties here, RedPartCPB has no Boolean overload, so every typed read of
    ''' this column passes False to GetFieldlong.
    ''' </summary>
    Public Property RedPartCPB() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dtIMP_072.RedPartCPBColumn), Me.dtIMP_072.RedPartCPBColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Writes the new Long through SetField with the current raw value and the column name,
        ' like every other setter in the row.
        Me.SetField(Me(Me.dtIMP_072.RedPartCPBColumn), Value, Me.dtIMP_072.RedPartCPBColumn.ColumnName)
      End Set
    End Property

#End Region

    End Class
#End Region

    End Class
