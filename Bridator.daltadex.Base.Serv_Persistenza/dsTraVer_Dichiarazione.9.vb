' Adds strongly typed access to the dataset's F24_003 table and row classes. The table class
' exposes its column fields as read-only properties. It also builds and accepts rows of the typed
' row class, enumerates its Rows collection and looks a row up by a four-part key. The row class
' stores its owning table in the constructor, then reads and writes each field by column name
' through the inherited GetFieldString, GetFieldInt, GetFieldlong and SetField helpers. The casts
' in Item and New_F24_003Row depend on NewRowFromBuilder: every row this table builds is created
' as _F24_003Row.
Imports System
Imports System.Collections
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
  Inherits DataSetBase

  Partial Public Class _F24_003DataTable
    Inherits DataTableBase
    Implements IEnumerable

    ''' <summary>
    ''' Each Column property in this class returns the table's own column field instead of looking
    ''' the column up by name. Callers can pass it to the DataRow indexer that takes a DataColumn,
    ''' with no string lookup; the result is whatever that field holds at the time of the call.
    ''' </summary>
    Public ReadOnly Property CodEnpColumn() As DataColumn
      Get
        Return dcCodEnp
      End Get
    End Property

    Public ReadOnly Property SedeEnpColumn() As DataColumn
      Get
        Return dcSedeEnp
      End Get
    End Property

    Public ReadOnly Property CodPosEnpColumn() As DataColumn
      Get
        Return dcCodPosEnp
      End Get
    End Property

    Public ReadOnly Property E_CreTotColumn() As DataColumn
      Get
        Return dcE_CreTot
      End Get
    End Property

    Public ReadOnly Property E_CrePreUtiColumn() As DataColumn
      Get
        Return dcE_CrePreUti
      End Get
    End Property

    Public ReadOnly Property E_CreUtiColumn() As DataColumn
      Get
        Return dcE_CreUti
      End Get
    End Property

    Public ReadOnly Property E_RimborsoColumn() As DataColumn
      Get
        Return dcE_Rimborso
      End Get
    End Property

    Public ReadOnly Property E_CreDispColumn() As DataColumn
      Get
        Return dcE_CreDisp
      End Get
    End Property

    Public ReadOnly Property E_CreResColumn() As DataColumn
      Get
        Return dcE_CreRes
      End Get
    End Property

    Public ReadOnly Property IniPerImpColumn() As DataColumn
      Get
        Return dcIniPerImp
      End Get
    End Property

    Public ReadOnly Property FinPerImpColumn() As DataColumn
      Get
        Return dcFinPerImp
      End Get
    End Property

    Public ReadOnly Property SoloIVSColumn() As DataColumn
      Get
        Return dcSoloIVS
      End Get
    End Property

    Public ReadOnly Property Calc_MatrColumn() As DataColumn
      Get
        Return dcCalc_Matr
      End Get
    End Property

    Public ReadOnly Property NumOrdColColumn() As DataColumn
      Get
        Return dcNumOrdCol
      End Get
    End Property

    Public ReadOnly Property RataInpsColumn() As DataColumn
      Get
        Return dcRataInps
      End Get
    End Property

    Public ReadOnly Property Filler007Column() As DataColumn
      Get
        Return dcFiller007
      End Get
    End Property

    Public ReadOnly Property Filler008Column() As DataColumn
      Get
        Return dcFiller008
      End Get
    End Property

    Public ReadOnly Property E_CreDisUniColumn() As DataColumn
      Get
        Return dcE_CreDisUni
      End Get
    End Property

    Public ReadOnly Property E_CreUtiUniColumn() As DataColumn
      Get
        Return dcE_CreUtiUni
      End Get
    End Property

    Public ReadOnly Property Tipo_CreColumn() As DataColumn
      Get
        Return dcTipo_Cre
      End Get
    End Property

    Public ReadOnly Property FlagUniColumn() As DataColumn
      Get
        Return dcFlagUni
      End Get
    End Property

    Public ReadOnly Property MMInsColumn() As DataColumn
      Get
        Return dcMMIns
      End Get
    End Property

    Public ReadOnly Property CodComColumn() As DataColumn
      Get
        Return dcCodCom
      End Get
    End Property

    Public ReadOnly Property UtilIciColumn() As DataColumn
      Get
        Return dcUtilIci
      End Get
    End Property

    Public ReadOnly Property E_CreUtiNoChiusiColumn() As DataColumn
      Get
        Return dcE_CreUtiNoChiusi
      End Get
    End Property

    Public ReadOnly Property E_CreUtiUniNoColumn() As DataColumn
      Get
        Return dcE_CreUtiUniNo
      End Get
    End Property

    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return dcOraVar
      End Get
    End Property

    Public ReadOnly Property CodComAddColumn() As DataColumn
      Get
        Return dcCodComAdd
      End Get
    End Property

    Public ReadOnly Property E_CreUtiRavColumn() As DataColumn
      Get
        Return dcE_CreUtiRav
      End Get
    End Property

    Public ReadOnly Property E_CrePreUtiManColumn() As DataColumn
      Get
        Return dcE_CrePreUtiMan
      End Get
    End Property

    Public ReadOnly Property BloccaUtCreColumn() As DataColumn
      Get
        Return dcBloccaUtCre
      End Get
    End Property

    Public ReadOnly Property StornaCreTmpColumn() As DataColumn
      Get
        Return dcStornaCreTmp
      End Get
    End Property

    Public ReadOnly Property ModIniUtColumn() As DataColumn
      Get
        Return dcModIniUt
      End Get
    End Property

    Public ReadOnly Property DatPresIVAColumn() As DataColumn
      Get
        Return dcDatPresIVA
      End Get
    End Property

    Public ReadOnly Property VisConfColumn() As DataColumn
      Get
        Return dcVisConf
      End Get
    End Property

    Public ReadOnly Property UnicoCIColumn() As DataColumn
      Get
        Return dcUnicoCI
      End Get
    End Property

    Public ReadOnly Property TrasProcColumn() As DataColumn
      Get
        Return dcTrasProc
      End Get
    End Property

    Public ReadOnly Property TrasArcColumn() As DataColumn
      Get
        Return dcTrasArc
      End Get
    End Property

    Public ReadOnly Property TrasDicOldColumn() As DataColumn
      Get
        Return dcTrasDicOld
      End Get
    End Property

    Public ReadOnly Property TrasProcAnnoColumn() As DataColumn
      Get
        Return dcTrasProcAnno
      End Get
    End Property

    Public ReadOnly Property SedeTAAEnpColumn() As DataColumn
      Get
        Return dcSedeTAAEnp
      End Get
    End Property

    Public ReadOnly Property RegioneColumn() As DataColumn
      Get
        Return dcRegione
      End Get
    End Property

    Public ReadOnly Property SedeInpsColumn() As DataColumn
      Get
        Return dcSedeInps
      End Get
    End Property

    Public ReadOnly Property SedeInailColumn() As DataColumn
      Get
        Return dcSedeInail
      End Get
    End Property

    Public ReadOnly Property TrasCIColumn() As DataColumn
      Get
        Return dcTrasCI
      End Get
    End Property

    Public ReadOnly Property E_CreUtiStorColumn() As DataColumn
      Get
        Return dcE_CreUtiStor
      End Get
    End Property

    Public ReadOnly Property Filler009Column() As DataColumn
      Get
        Return dcFiller009
      End Get
    End Property

    Public ReadOnly Property Filler010Column() As DataColumn
      Get
        Return dcFiller010
      End Get
    End Property

    Public ReadOnly Property E_AltContColumn() As DataColumn
      Get
        Return dcE_AltCont
      End Get
    End Property

    Public ReadOnly Property E_AltPagColumn() As DataColumn
      Get
        Return dcE_AltPag
      End Get
    End Property

    Public ReadOnly Property E_AltProColumn() As DataColumn
      Get
        Return dcE_AltPro
      End Get
    End Property

    Public ReadOnly Property E_AltNoUtiColumn() As DataColumn
      Get
        Return dcE_AltNoUti
      End Get
    End Property

    Public ReadOnly Property IvaFino10Column() As DataColumn
      Get
        Return dcIvaFino10
      End Get
    End Property

    Public ReadOnly Property IvaEcc10Column() As DataColumn
      Get
        Return dcIvaEcc10
      End Get
    End Property

    Public ReadOnly Property CalcCrePreUtiManColumn() As DataColumn
      Get
        Return dcCalcCrePreUtiMan
      End Get
    End Property

    Public ReadOnly Property AnnoConsCreColumn() As DataColumn
      Get
        Return dcAnnoConsCre
      End Get
    End Property

    Public ReadOnly Property PANumCerColumn() As DataColumn
      Get
        Return dcPANumCer
      End Get
    End Property

    Public ReadOnly Property E_CreDisVerColumn() As DataColumn
      Get
        Return dcE_CreDisVer
      End Get
    End Property

    Public ReadOnly Property E_CreUtiVerNoColumn() As DataColumn
      Get
        Return dcE_CreUtiVerNo
      End Get
    End Property

    Public ReadOnly Property E_CreUtiVerColumn() As DataColumn
      Get
        Return dcE_CreUtiVer
      End Get
    End Property

    Public ReadOnly Property TrimConsCreColumn() As DataColumn
      Get
        Return dcTrimConsCre
      End Get
    End Property

    Public ReadOnly Property CodFisCoobColumn() As DataColumn
      Get
        Return dcCodFisCoob
      End Get
    End Property

    Public ReadOnly Property CodIdCoodColumn() As DataColumn
      Get
        Return dcCodIdCood
      End Get
    End Property

    Public ReadOnly Property CodiceZFUColumn() As DataColumn
      Get
        Return dcCodiceZFU
      End Get
    End Property

    Public ReadOnly Property NumPerZFUColumn() As DataColumn
      Get
        Return dcNumPerZFU
      End Get
    End Property

    Public ReadOnly Property CodFisZFUColumn() As DataColumn
      Get
        Return dcCodFisZFU
      End Get
    End Property

    Public ReadOnly Property QuadroZFUIrpefColumn() As DataColumn
      Get
        Return dcQuadroZFUIrpef
      End Get
    End Property

    Public ReadOnly Property QuadroZFUIrapColumn() As DataColumn
      Get
        Return dcQuadroZFUIrap
      End Get
    End Property

    Public ReadOnly Property IvaVY5Column() As DataColumn
      Get
        Return dcIvaVY5
      End Get
    End Property

    Public ReadOnly Property TrasIntFavColumn() As DataColumn
      Get
        Return dcTrasIntFav
      End Get
    End Property

    Public ReadOnly Property TrasDicColumn() As DataColumn
      Get
        Return dcTrasDic
      End Get
    End Property

    Public ReadOnly Property AnnoRicCreColumn() As DataColumn
      Get
        Return dcAnnoRicCre
      End Get
    End Property

    Public ReadOnly Property TotCreIvaDicColumn() As DataColumn
      Get
        Return dcTotCreIvaDic
      End Get
    End Property

    Public ReadOnly Property CreIvaNoCTBColumn() As DataColumn
      Get
        Return dcCreIvaNoCTB
      End Get
    End Property

    Public ReadOnly Property StartUpColumn() As DataColumn
      Get
        Return dcStartUp
      End Get
    End Property

    Public ReadOnly Property SospesoColumn() As DataColumn
      Get
        Return dcSospeso
      End Get
    End Property

    Public ReadOnly Property SospesoFinoAColumn() As DataColumn
      Get
        Return dcSospesoFinoA
      End Get
    End Property

    Public ReadOnly Property AccoltoColumn() As DataColumn
      Get
        Return dcAccolto
      End Get
    End Property

    Public ReadOnly Property RXsezIIColumn() As DataColumn
      Get
        Return dcRXsezII
      End Get
    End Property

    Public ReadOnly Property CreNo770Column() As DataColumn
      Get
        Return dcCreNo770
      End Get
    End Property

    Public ReadOnly Property NumVerImpTelColumn() As DataColumn
      Get
        Return dcNumVerImpTel
      End Get
    End Property

    Public ReadOnly Property AggiornatoDaPDSColumn() As DataColumn
      Get
        Return dcAggiornatoDaPDS
      End Get
    End Property


    ''' <summary>
    ''' From here on the accessors qualify the field with Me, which reads the same kind of field as
    ''' the properties above and behaves the same way.
    ''' </summary>
    Public ReadOnly Property KeyZFUColumn() As DataColumn
      Get
        Return Me.dcKeyZFU
      End Get
    End Property

    ''' <summary>
    ''' Sys_NumArc, Sys_Storico and Sys_Identity, together with ChiavePadre on the row class, are
    ''' the four values FindByKey passes to Rows.Find, and in that order.
    ''' </summary>
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
      End Get
    End Property

    Public ReadOnly Property Sys_StoricoColumn() As DataColumn
      Get
        Return Me.dcSys_Storico
      End Get
    End Property

    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return Me.dcSys_Identity
      End Get
    End Property

    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return Me.dcSys_NumDic
      End Get
    End Property

    ''' <summary>
    ''' Shadows hides the inherited member only when the object is typed as _F24_003DataTable;
    ''' through a DataTableBase or DataTable reference the inherited member runs instead. It reports
    ''' Rows.Count, so an empty table gives 0 and rows marked Deleted but not yet accepted are still
    ''' counted.
    ''' </summary>
    Public Shadows ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The index is zero-based into Rows. An index below 0, or at or above Count, makes Rows(index)
    ''' throw IndexOutOfRangeException before the cast. The cast succeeds for rows this table
    ''' created, since NewRowFromBuilder produces that type.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _F24_003Row
      Get
        Return CType(Me.Rows(index), _F24_003Row)
      End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure but no rows. InitVars is called on the copy before it is
    ''' returned, so whatever set-up it performs runs with the clone as Me and not the source table.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _F24_003DataTable = CType(MyBase.Clone(), _F24_003DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the cast holds for this table. The returned row is
    ''' detached: it is not in Rows, and FindByKey cannot find it, until Add_F24_003Row is called.
    ''' </summary>
    Public Function New_F24_003Row() As _F24_003Row
      Return CType(Me.NewRow, _F24_003Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection at once, which acts like Delete followed by
    ''' AcceptChanges, so no deleted row is left for a later update to act on. Removing a row that
    ''' is not in this collection throws.
    ''' </summary>
    Public Sub Remove_F24_003Row(ByVal row As _F24_003Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Rows.Add attaches a detached row and checks the table's constraints at that moment. A row
    ''' that already belongs to a table throws ArgumentException, and a duplicate unique or primary
    ''' key throws ConstraintException while constraints are enforced.
    ''' </summary>
    Public Sub Add_F24_003Row(ByVal row As _F24_003Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields the rows as Object in Rows order, including rows marked Deleted, so callers cast each
    ''' item to _F24_003Row. Adding or removing rows while the enumeration runs makes the next
    ''' MoveNext throw InvalidOperationException.
    ''' </summary>
    Public Overloads Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable calls this whenever it needs a new row object, for example in NewRow and when rows
    ''' are loaded. That makes every row this table creates a _F24_003Row, and the builder reaches
    ''' the row constructor.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _F24_003Row(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable which row type to use when it creates typed row arrays, such as the arrays
    ''' returned by Select.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_F24_003Row)
    End Function

    ''' <summary>
    ''' The arguments are packed in the order ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity and
    ''' matched against the primary key columns in their declared order, so the key must be exactly
    ''' these four columns in this order. For example, FindByKey("A1", "01", "N", 7) searches for
    ''' the key {"A1", "01", "N", 7} and returns that row, or Nothing when no row has it. With no
    ''' primary key set, Rows.Find throws MissingPrimaryKeyException.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal Sys_NumArc As String, ByVal Sys_Storico As String, ByVal Sys_Identity As Integer) As _F24_003Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity}), _F24_003Row)
    End Function

  End Class

  '''<summary>
  '''Represent strongly named DataRow class.
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Partial Public Class _F24_003Row
    Inherits DataRowBase

    ''' <summary>
    ''' Holds the owning typed table, set once in the constructor; every accessor below reaches its
    ''' column objects through it. Because of DebuggerStepThrough, the debugger steps over this
    ''' class's members instead of into them.
    ''' </summary>
    Private dtF24_003 As _F24_003DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Me.Table is fixed by the builder, which this table supplies through NewRowFromBuilder, so
      ' the cast resolves to the table that created the row.
      Me.dtF24_003 = CType(Me.Table, _F24_003DataTable)
    End Sub

    ''' <summary>
    ''' Getter pattern shared by every accessor below. The raw stored value, which may be DBNull,
    ''' is passed to GetFieldString and stored back only when it changed. Whatever the helper
    ''' leaves in data becomes the field value.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.FLAGColumn
          ' The getter reads the cell by column name here and again in the comparison below, so
          ' each read looks the cell up twice.
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          ' This assignment runs only when data no longer matches the cell, so a plain read
          ' raises none of the table's ColumnChanging and ColumnChanged events. On a row marked
          ' Deleted the read throws DeletedRowInaccessibleException.
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        ' The value returned is the helper's result, computed before any write-back. It reflects
        ' GetFieldString's handling of the stored value rather than the raw cell, which may be
        ' DBNull.
        Return result
      End Get
      Set(ByVal Value As String)
        ' The setter has no change check: SetField gets the stored value and the new one, and
        ' whatever it leaves in data is assigned. Every set therefore raises ColumnChanging and
        ' ColumnChanged, even when the value is the same.
        With dtF24_003.FLAGColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' Follows the FLAG steps on its own column: a read writes back only when GetFieldString
    ''' changed data, and a write always assigns.
    ''' </summary>
    Public Property DatVar() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.DatVarColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.DatVarColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property OldOraVar() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.OldOraVarColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.OldOraVarColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' Like every setter in this class, this one reads the cell before SetField. On a row marked
    ''' Deleted, assigning this field throws DeletedRowInaccessibleException at that first read.
    ''' </summary>
    Public Property FlagEdit() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.FlagEditColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.FlagEditColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' ChiavePadre is the first part of the key FindByKey looks up. When the four key columns form
    ''' the primary key and constraints are enforced, setting it on an attached row to a combination
    ''' another row already holds throws ConstraintException. After a change, FindByKey must be
    ''' called with the new value.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.ChiavePadreColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.ChiavePadreColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' The only Integer field here. It goes through GetFieldInt with the same read-and-write-back
    ''' steps, so reading it assigns the column only when the value changed.
    ''' </summary>
    Public Property KeyAuto() As Integer
      Get
        Dim data As Object
        Dim result As Integer
        With dtF24_003.KeyAutoColumn
          data = Me(.ColumnName)
          ' Unlike the Long fields, GetFieldInt takes no sign flag, so this getter has a single
          ' form.
          result = GetFieldInt(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As Integer)
        With dtF24_003.KeyAutoColumn
          Dim data As Object = Me(.ColumnName)
          ' SetField(Of Integer) receives the current cell and the new Integer, and the next line
          ' assigns whatever it leaves in data, with no change check.
          SetField(Of Integer)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property DataRif() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.DataRifColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.DataRifColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' NumVer, like the other String fields here, is typed String in both directions, so callers
    ''' compare and sort it as text unless they convert it themselves.
    ''' </summary>
    Public Property NumVer() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.NumVerColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.NumVerColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property CodTrib() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.CodTribColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.CodTribColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property NumOrdine() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.NumOrdineColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.NumOrdineColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property CodReg() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.CodRegColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.CodRegColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property CodInps() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.CodInpsColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.CodInpsColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property CodSede() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.CodSedeColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.CodSedeColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property CreCompUti() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.CreCompUtiColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.CreCompUtiColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property CodPrg() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.CodPrgColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.CodPrgColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property PerIns() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.PerInsColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.PerInsColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property PerSca() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.PerScaColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.PerScaColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property IniPer() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.IniPerColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.IniPerColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    Public Property FinPer() As String
      Get
        Dim data As Object
        Dim result As String
        With dtF24_003.FinPerColumn
          data = Me(.ColumnName)
          result = GetFieldString(data, .ColumnName)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As String)
        With dtF24_003.FinPerColumn
          Dim data As Object = Me(.ColumnName)
          SetField(Of String)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' A Long field read with the flag set to False. Reading Filler001 and Filler001(False) runs
    ''' the identical GetFieldlong call, so both return the same value for the same cell.
    ''' </summary>
    Public Property Filler001() As Long
      Get
        Dim data As Object
        Dim result As Long
        With dtF24_003.Filler001Column
          data = Me(.ColumnName)
          result = GetFieldlong(data, .ColumnName, False)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As Long)
        With dtF24_003.Filler001Column
          Dim data As Object = Me(.ColumnName)
          ' The setter writes through SetField(Of Long), which takes no sign flag, so no flag
          ' affects what is stored.
          SetField(Of Long)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload on the same column as Filler001. The caller chooses the flag passed to
    ''' GetFieldlong. It stores data back after the call only when it changed, so a plain read
    ''' through it does not assign the column.
    ''' </summary>
    Public ReadOnly Property Filler001(ByVal bolNegative As Boolean) As Long
      Get
        Dim result As Long
        With dtF24_003.Filler001Column
          Dim data As Object = Me(.ColumnName)
          ' Only the flag differs from the parameterless getter. Filler001(True) and
          ' Filler001(False) read the same cell and differ only in what GetFieldlong does with
          ' that flag.
          result = GetFieldlong(data, .ColumnName, bolNegative)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
    End Property

    ''' <summary>
    ''' Same pair of getters as Filler001, on its own column: the parameterless form fixes the flag
    ''' at False, and the indexed overload that follows lets the caller choose it.
    ''' </summary>
    Public Property Filler002() As Long
      Get
        Dim data As Object
        Dim result As Long
        With dtF24_003.Filler002Column
          data = Me(.ColumnName)
          result = GetFieldlong(data, .ColumnName, False)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As Long)
        With dtF24_003.Filler002Column
          Dim data As Object = Me(.ColumnName)
          SetField(Of Long)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

    ''' <summary>
    ''' This overload is read-only; writes go through the parameterless Filler002, whose setter
    ''' passes no flag.
    ''' </summary>
    Public ReadOnly Property Filler002(ByVal bolNegative As Boolean) As Long
      Get
        Dim result As Long
        With dtF24_003.Filler002Column
          Dim data As Object = Me(.ColumnName)
          result = GetFieldlong(data, .ColumnName, bolNegative)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
    End Property

    ''' <summary>
    ''' Unlike Filler001 and Filler002, this column has no overload taking the flag, so reads
    ''' through this class pass False to GetFieldlong.
    ''' </summary>
    Public Property Filler003() As Long
      Get
        Dim data As Object
        Dim result As Long
        With dtF24_003.Filler003Column
          data = Me(.ColumnName)
          result = GetFieldlong(data, .ColumnName, False)
          If Not Object.Equals(Me(.ColumnName), data) Then Me(.ColumnName) = data
        End With
        Return result
      End Get
      Set(ByVal Value As Long)
        With dtF24_003.Filler003Column
          Dim data As Object = Me(.ColumnName)
          ' The write follows the other setters: whatever SetField leaves in data is assigned,
          ' raising the column events on each set.
          SetField(Of Long)(data, Value, .ColumnName)
          Me(.ColumnName) = data
        End With
      End Set
    End Property

  End Class

End Class
