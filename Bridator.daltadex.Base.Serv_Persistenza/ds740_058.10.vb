' Gives typed access to the columns of one row of the 740_058 table by reading and writing each
' column through helpers inherited from DataRowBase. Each getter passes the column's current cell
' and its column name to a type-specific helper: GetFieldShort, GetFieldlong, GetFieldInt or
' GetFieldString. Each setter hands the value and the column name to SetField. Most Long columns
' appear twice: as a read-write property that always passes False as the flag, and as a read-only
' overload that takes the flag from the caller. LM_Tipologia is the only setter that checks a
' value before storing it.
Option Strict On
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_058
   Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

   Partial Public Class _740_058Row
      Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



      ''' <summary>
      ''' Only the read-only, flag-taking form exists for this column, so callers must always choose
      ''' the flag themselves and can't assign it through this class.
      ''' </summary>
      Public ReadOnly Property LM40c24_Calc(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM40c24_CalcColumn), dt740_058.LM40c24_CalcColumn.ColumnName, bolNegative)
         End Get
      End Property
      ''' <summary>
      ''' Both the cell and the column name come from the same column object on dt740_058, so the
      ''' helper receives a matching pair.
      ''' </summary>
      Public Property LM34c1Flag() As Int16
         Get
            Return GetFieldShort(Me(dt740_058.LM34c1FlagColumn), dt740_058.LM34c1FlagColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            SetField(Me(dt740_058.LM34c1FlagColumn), Value, dt740_058.LM34c1FlagColumn.ColumnName)
         End Set
      End Property
      Public Property LM34c2Flag() As Int16
         Get
            Return GetFieldShort(Me(dt740_058.LM34c2FlagColumn), dt740_058.LM34c2FlagColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            SetField(Me(dt740_058.LM34c2FlagColumn), Value, dt740_058.LM34c2FlagColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The parameterless form fixes the flag at False, so reading LM40c14ContrUnif gives the same
      ''' result as reading LM40c14ContrUnif(False).
      ''' </summary>
      Public Property LM40c14ContrUnif() As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM40c14ContrUnifColumn), dt740_058.LM40c14ContrUnifColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me(dt740_058.LM40c14ContrUnifColumn), Value, dt740_058.LM40c14ContrUnifColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The overload sends bolNegative unchanged to GetFieldlong, so any effect of the flag comes
      ''' only from that helper.
      ''' </summary>
      Public ReadOnly Property LM40c14ContrUnif(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM40c14ContrUnifColumn), dt740_058.LM40c14ContrUnifColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Reads use GetFieldShort with no check, so a stored value outside the accepted set is still
      ''' returned as it is.
      ''' </summary>
      Public Property LM_Tipologia() As Int16
         Get
            Return GetFieldShort(Me(dt740_058.LM_TipologiaColumn), dt740_058.LM_TipologiaColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
                ' The test looks for Value.ToString as a substring of the pipe-separated list.
                ' That only accepts 0 through 4: for example, 3 gives "3" and passes, while 5, 12
                ' and -1 are not substrings and fail.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' A rejected value only shows a message naming the value and the column, and
                    ' the call returns without storing anything, so the previous content of the
                    ' column stays in place.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LM_Tipologia della tabella 740_058", Value.ToString))
                Else
                    SetField(Me(dt740_058.LM_TipologiaColumn), Value, dt740_058.LM_TipologiaColumn.ColumnName)
                End If
         End Set
      End Property

      ''' <summary>
      ''' The _Calc columns are Int16 and are read and written the same way as the flag columns.
      ''' </summary>
      Public Property LM_PSDilett_Calc() As Int16
         Get
            Return GetFieldShort(Me(dt740_058.LM_PSDilett_CalcColumn), dt740_058.LM_PSDilett_CalcColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            SetField(Me(dt740_058.LM_PSDilett_CalcColumn), Value, dt740_058.LM_PSDilett_CalcColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Like the other Long pairs, this property and its overload below read the same column and
      ''' differ only in the flag they pass.
      ''' </summary>
      Public Property LM_PSDilett() As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM_PSDilettColumn), dt740_058.LM_PSDilettColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me(dt740_058.LM_PSDilettColumn), Value, dt740_058.LM_PSDilettColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property LM_PSDilett(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM_PSDilettColumn), dt740_058.LM_PSDilettColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property LM_CPprof_Calc() As Int16
         Get
            Return GetFieldShort(Me(dt740_058.LM_CPprof_CalcColumn), dt740_058.LM_CPprof_CalcColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            SetField(Me(dt740_058.LM_CPprof_CalcColumn), Value, dt740_058.LM_CPprof_CalcColumn.ColumnName)
         End Set
      End Property
      Public Property LM_CPprof() As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM_CPprofColumn), dt740_058.LM_CPprofColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me(dt740_058.LM_CPprofColumn), Value, dt740_058.LM_CPprofColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property LM_CPprof(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM_CPprofColumn), dt740_058.LM_CPprofColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' Each of these getters and setters uses only the LM_PSDilettIII_Calc column.
      ''' </summary>
      Public Property LM_PSDilettIII_Calc() As Int16
         Get
            Return GetFieldShort(Me(dt740_058.LM_PSDilettIII_CalcColumn), dt740_058.LM_PSDilettIII_CalcColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            SetField(Me(dt740_058.LM_PSDilettIII_CalcColumn), Value, dt740_058.LM_PSDilettIII_CalcColumn.ColumnName)
         End Set
      End Property
      Public Property LM_PSDilettIII() As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM_PSDilettIIIColumn), dt740_058.LM_PSDilettIIIColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me(dt740_058.LM_PSDilettIIIColumn), Value, dt740_058.LM_PSDilettIIIColumn.ColumnName)
         End Set
      End Property
      Public ReadOnly Property LM_PSDilettIII(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt740_058.LM_PSDilettIIIColumn), dt740_058.LM_PSDilettIIIColumn.ColumnName, bolNegative)
         End Get
      End Property


      ''' <summary>
      ''' String values go through GetFieldString, so any conversion of an empty cell is handled by
      ''' that helper.
      ''' </summary>
      Public Property Sys_NumArc() As String
         Get
            Return GetFieldString(Me(dt740_058.Sys_NumArcColumn), dt740_058.Sys_NumArcColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt740_058.Sys_NumArcColumn), Value, dt740_058.Sys_NumArcColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Integer columns use GetFieldInt for reads, and their writes go through the same SetField
      ''' call as every other type.
      ''' </summary>
      Public Property Sys_Identity() As Integer
         Get
            Return GetFieldInt(Me(dt740_058.Sys_IdentityColumn), dt740_058.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Integer)
            SetField(Me(dt740_058.Sys_IdentityColumn), Value, dt740_058.Sys_IdentityColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The setter assigns the value with no range check.
      ''' </summary>
      Public Property Sys_NumDic() As Integer
         Get
            Return GetFieldInt(Me(dt740_058.Sys_NumDicColumn), dt740_058.Sys_NumDicColumn.ColumnName)
         End Get
         Set(ByVal Value As Integer)
            SetField(Me(dt740_058.Sys_NumDicColumn), Value, dt740_058.Sys_NumDicColumn.ColumnName)
         End Set
      End Property
   End Class

End Class
