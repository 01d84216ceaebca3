' Extends a strongly typed table and its row class with column accessors, row-collection helpers,
' cloning, composite-key lookup and typed field properties. Each table column property returns a
' cached DataColumn field, and the row properties pass those columns to the base class helpers
' GetFieldString, GetFieldShort and SetField, so reads and writes always go through the table the
' row was built for. Rows come into being only through the table's NewRowFromBuilder override,
' which is why the casts in Item and New_740_088Row hold. FindByKey relies on the table's primary
' key being ChiavePadre, ChiaveCustom and Sys_NumArc, in that order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
  Inherits DataSetBase

  Partial Public Class _740_088DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Each column accessor here returns the field it wraps without checking it, so a caller
    ''' receives whatever that field holds for this table instance, which after Clone is whatever
    ''' InitVars left in it.
    ''' </summary>
    Public ReadOnly Property OraVarImpCaFiColumn() As DataColumn
      Get
        Return Me.dcOraVarImpCaFi
      End Get
    End Property

    Public ReadOnly Property ChkLst_ImpCaFiYesColumn() As DataColumn
      Get
        Return Me.dcChkLst_ImpCaFiYes
      End Get
    End Property

    Public ReadOnly Property ChkLst_ImpCaFiNoColumn() As DataColumn
      Get
        Return Me.dcChkLst_ImpCaFiNo
      End Get
    End Property

    Public ReadOnly Property ChkLst_ImpCaFiUnNecColumn() As DataColumn
      Get
        Return Me.dcChkLst_ImpCaFiUnNec
      End Get
    End Property

    Public ReadOnly Property ImpCasFiscEseguitoColumn() As DataColumn
      Get
        Return Me.dcImpCasFiscEseguito
      End Get
    End Property

    Public ReadOnly Property StatoMessaggiINTCORRColumn() As DataColumn
      Get
        Return Me.dcStatoMessaggiINTCORR
      End Get
    End Property

    Public ReadOnly Property CompIntCorrColumn() As DataColumn
      Get
        Return Me.dcCompIntCorr
      End Get
    End Property

    Public ReadOnly Property RichIntCorrColumn() As DataColumn
      Get
        Return Me.dcRichIntCorr
      End Get
    End Property

    Public ReadOnly Property ConsideraVersatoColumn() As DataColumn
      Get
        Return Me.dcConsideraVersato
      End Get
    End Property

    Public ReadOnly Property DatVarAccRidPrevColumn() As DataColumn
      Get
        Return Me.dcDatVarAccRidPrev
      End Get
    End Property

    Public ReadOnly Property OraVarAccRidPrevColumn() As DataColumn
      Get
        Return Me.dcOraVarAccRidPrev
      End Get
    End Property

    Public ReadOnly Property NumS_RighiS490Column() As DataColumn
      Get
        Return Me.dcNumS_RighiS490
      End Get
    End Property

    Public ReadOnly Property PresVistoSuperBonusColumn() As DataColumn
      Get
        Return Me.dcPresVistoSuperBonus
      End Get
    End Property

    Public ReadOnly Property FlagEsoneroVistoConfColumn() As DataColumn
      Get
        Return Me.dcFlagEsoneroVistoConf
      End Get
    End Property

    Public ReadOnly Property EsoneroVistoConfColumn() As DataColumn
      Get
        Return Me.dcEsoneroVistoConf
      End Get
    End Property

    Public ReadOnly Property NumS_RighiPatentBoxColumn() As DataColumn
      Get
        Return Me.dcNumS_RighiPatentBox
      End Get
    End Property

    Public ReadOnly Property NumS_RighiS147Column() As DataColumn
      Get
        Return Me.dcNumS_RighiS147
      End Get
    End Property

    Public ReadOnly Property DataAccColumn() As DataColumn
      Get
        Return Me.dcDataAcc
      End Get
    End Property

    Public ReadOnly Property DatVarImpPDSColumn() As DataColumn
      Get
        Return Me.dcDatVarImpPDS
      End Get
    End Property

    Public ReadOnly Property OraVarImpPDSColumn() As DataColumn
      Get
        Return Me.dcOraVarImpPDS
      End Get
    End Property

    Public ReadOnly Property ChkLst_ImpPDSYesColumn() As DataColumn
      Get
        Return Me.dcChkLst_ImpPDSYes
      End Get
    End Property

    Public ReadOnly Property ChkLst_ImpPDSNoColumn() As DataColumn
      Get
        Return Me.dcChkLst_ImpPDSNo
      End Get
    End Property

    Public ReadOnly Property ChkLst_ImpPDSUnNecColumn() As DataColumn
      Get
        Return Me.dcChkLst_ImpPDSUnNec
      End Get
    End Property

    Public ReadOnly Property ImpPDSEseguitoColumn() As DataColumn
      Get
        Return Me.dcImpPDSEseguito
      End Get
    End Property

    Public ReadOnly Property NumS_RighiS37c20Column() As DataColumn
      Get
        Return Me.dcNumS_RighiS37c20
      End Get
    End Property

    Public ReadOnly Property StatoArchModReddColumn() As DataColumn
      Get
        Return Me.dcStatoArchModRedd
      End Get
    End Property

    Public ReadOnly Property StatoArchImpReddColumn() As DataColumn
      Get
        Return Me.dcStatoArchImpRedd
      End Get
    End Property

    Public ReadOnly Property StatoArchProspColumn() As DataColumn
      Get
        Return Me.dcStatoArchProsp
      End Get
    End Property

    Public ReadOnly Property DatVarArchColumn() As DataColumn
      Get
        Return Me.dcDatVarArch
      End Get
    End Property

    Public ReadOnly Property OraVarArchColumn() As DataColumn
      Get
        Return Me.dcOraVarArch
      End Get
    End Property

    Public ReadOnly Property SiglaOpArchColumn() As DataColumn
      Get
        Return Me.dcSiglaOpArch
      End Get
    End Property

    Public ReadOnly Property PubblicaColumn() As DataColumn
      Get
        Return Me.dcPubblica
      End Get
    End Property

    Public ReadOnly Property NotificaColumn() As DataColumn
      Get
        Return Me.dcNotifica
      End Get
    End Property

    Public ReadOnly Property NumS_F_ZESColumn() As DataColumn
      Get
        Return Me.dcNumS_F_ZES
      End Get
    End Property

    Public ReadOnly Property NumS_G_ZESColumn() As DataColumn
      Get
        Return Me.dcNumS_G_ZES
      End Get
    End Property

    Public ReadOnly Property StatoArch258Column() As DataColumn
      Get
        Return Me.dcStatoArch258
      End Get
    End Property

    Public ReadOnly Property StatoArchImp258Column() As DataColumn
      Get
        Return Me.dcStatoArchImp258
      End Get
    End Property

    Public ReadOnly Property DichTrasf730Column() As DataColumn
      Get
        Return Me.dcDichTrasf730
      End Get
    End Property

    Public ReadOnly Property NumIns_RC16Column() As DataColumn
      Get
        Return Me.dcNumIns_RC16
      End Get
    End Property

    Public ReadOnly Property NumS_RighiS494Column() As DataColumn
      Get
        Return Me.dcNumS_RighiS494
      End Get
    End Property

    Public ReadOnly Property NumIns_RR_sezIIIColumn() As DataColumn
      Get
        Return Me.dcNumIns_RR_sezIII
      End Get
    End Property

    Public ReadOnly Property NumTSezIXColumn() As DataColumn
      Get
        Return Me.dcNumTSezIX
      End Get
    End Property

    Public ReadOnly Property IndiceISAColumn() As DataColumn
      Get
        Return Me.dcIndiceISA
      End Get
    End Property

    Public ReadOnly Property MediaIndISAColumn() As DataColumn
      Get
        Return Me.dcMediaIndISA
      End Get
    End Property

    Public ReadOnly Property NumIns_RC17Column() As DataColumn
      Get
        Return Me.dcNumIns_RC17
      End Get
    End Property

    Public ReadOnly Property LasDelegaColumn() As DataColumn
      Get
        Return Me.dcLasDelega
      End Get
    End Property

    Public ReadOnly Property LasRifiutoColumn() As DataColumn
      Get
        Return Me.dcLasRifiuto
      End Get
    End Property

    Public ReadOnly Property LasDelegaSuccColumn() As DataColumn
      Get
        Return Me.dcLasDelegaSucc
      End Get
    End Property

    Public ReadOnly Property LasRifiutoSuccColumn() As DataColumn
      Get
        Return Me.dcLasRifiutoSucc
      End Get
    End Property

    ''' <summary>
    ''' Sys_NumArc is the third part of the composite key that FindByKey passes to Rows.Find, so
    ''' this column is part of row identity and not just data.
    ''' </summary>
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return Me.dcSys_NumArc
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
    ''' Reflects the live Rows collection, so it is zero for an empty table and changes right after
    ''' Add_740_088Row or Remove_740_088Row.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes by position, not by key, so an index outside 0 to Count minus 1 throws from the Rows
    ''' collection. The cast succeeds because NewRowFromBuilder creates every row as _740_088Row.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _740_088Row
      Get
        Return CType(Me.Rows(index), _740_088Row)
      End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema but no rows and returns a new instance of this type, which is
    ''' why the CType does not fail.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _740_088DataTable = CType(MyBase.Clone, _740_088DataTable)
      ' InitVars runs on the copy before it is returned, so any field setup it does belongs to the
      ' clone's own columns; leaving it out would give the clone no such setup.
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow calls back into NewRowFromBuilder, so the result is already the typed row with the
    ''' columns and defaults of this table. The row stays detached, and Find, Count and enumeration
    ''' do not see it until Add_740_088Row adds it.
    ''' </summary>
    Public Function New_740_088Row() As _740_088Row
      Return CType(Me.NewRow, _740_088Row)
    End Function

    ''' <summary>
    ''' DataRowCollection.Remove takes the row out of the collection at once instead of marking it
    ''' deleted, so a later update built from row states will not see a deletion for it.
    ''' </summary>
    Public Sub Remove_740_088Row(ByVal row As _740_088Row)
      Me.Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks the table's constraints, so a duplicate composite key, or a row already owned
    ''' by a table, makes this throw and the row is not added.
    ''' </summary>
    Public Sub Add_740_088Row(ByVal row As _740_088Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Enumerates the underlying DataRow objects, so a For Each over the table yields items typed
    ''' as Object that must be cast to _740_088Row to use the typed properties.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' DataTable calls this factory whenever it creates a row, including in NewRow and when loading
    ''' data. Returning the typed row here is what lets the rest of the class cast rows safely.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _740_088Row(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable which row type to use when it builds typed row arrays; it must agree with
    ''' the type NewRowFromBuilder returns.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_740_088Row)
    End Function

    ''' <summary>
    ''' The values must be given in the same order as the table's PrimaryKey columns. Rows.Find
    ''' throws MissingPrimaryKeyException if no primary key is defined and returns Nothing when no
    ''' row matches, so callers must test for Nothing before using the result.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _740_088Row
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _740_088Row)
    End Function

  End Class

  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Partial Public Class _740_088Row
    Inherits DataRowBase

    ''' <summary>
    ''' Friend visibility means outside code cannot build a row directly and has to go through
    ''' New_740_088Row, so every row is tied to a _740_088DataTable.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Caches the owning table once so each property can reach its column without casting
      ' Me.Table on every access. The cast holds because NewRowFromBuilder is the only shown path
      ' that builds this type.
      Me.dt740_088 = CType(Me.Table, _740_088DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        ' Reads through the base helper rather than the row indexer, so whatever that helper does
        ' with a null or DBNull cell applies in the same way to every string property below.
        Return MyBase.GetFieldString(Me.dt740_088.FLAGColumn)
      End Get
      Set(ByVal Value As String)
        ' SetField writes through the cached table's column object, so the change goes into the
        ' row's current version like any direct DataRow assignment.
        MyBase.SetField(of String)(Me.dt740_088.FLAGColumn, Value)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.DatVarColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.DatVarColumn, Value)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.OraVarColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.OraVarColumn, Value)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.FlagEditColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.FlagEditColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' ChiavePadre and ChiaveCustom are the first two parts of the key FindByKey looks up, so
    ''' changing either one changes which lookup finds this row and can make Add_740_088Row or an
    ''' edit break the key constraint.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.ChiavePadreColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.ChiavePadreColumn, Value)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.ChiaveCustomColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.ChiaveCustomColumn, Value)
      End Set
    End Property

    Public Property PronSta() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.PronStaColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.PronStaColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' Reading goes through GetFieldShort, so the stored value comes back as a Short and not as the
    ''' raw cell object.
    ''' </summary>
    Public Property Forzatura() As Short
      Get
        Return MyBase.GetFieldShort(Me.dt740_088.ForzaturaColumn)
      End Get
      Set(ByVal value As Short)
        ' The test is a substring match on the decimal text of the value. Only 0 and 1 pass: 0
        ' gives "0" and 1 gives "1", both found, while 2 gives "2", 10 gives "10" and -1 gives
        ' "-1", none of which occur in "0|1".
        If Not ("0|1".Contains(value.ToString())) Then
          ' A rejected value opens a message box naming the value and the column. This path needs
          ' an interactive session, because it blocks until the user closes the box.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Forzatura della tabella 740_088", value.ToString))
          ' Leaves the setter without writing, so after a rejected value the field keeps its
          ' previous content and the caller gets no exception or return value to detect the
          ' rejection.
          Exit Property
        End If
        ' Only reached for 0 or 1, so this column can take no other value through this property,
        ' though the other write paths on DataRow do not apply this check.
        MyBase.SetField(of Short)(Me.dt740_088.ForzaturaColumn, value)
      End Set
    End Property

    Public Property PronScar() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.PronScarColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.PronScarColumn, Value)
      End Set
    End Property

    Public Property GiaScar() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.GiaScarColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.GiaScarColumn, Value)
      End Set
    End Property

    Public Property DatVarOmn() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.DatVarOmnColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.DatVarOmnColumn, Value)
      End Set
    End Property

    Public Property OraVarOmn() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.OraVarOmnColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.OraVarOmnColumn, Value)
      End Set
    End Property

    Public Property CompIva() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.CompIvaColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.CompIvaColumn, Value)
      End Set
    End Property

    Public Property CompVO() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.CompVOColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.CompVOColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' Unlike Forzatura, this Short setter accepts any value with no range check and writes it
    ''' straight through SetField.
    ''' </summary>
    Public Property CalcISA() As Short
      Get
        Return MyBase.GetFieldShort(Me.dt740_088.CalcISAColumn)
      End Get
      Set(ByVal Value As Short)
        MyBase.SetField(of Short)(Me.dt740_088.CalcISAColumn, Value)
      End Set
    End Property

    Public Property ISA() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.ISAColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.ISAColumn, Value)
      End Set
    End Property

    Public Property DaCalcolare() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.DaCalcolareColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.DaCalcolareColumn, Value)
      End Set
    End Property

    Public Property SituazPart() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.SituazPartColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.SituazPartColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' Var_Data, Var_Ora and Var_SiglaOp are independent columns; none of their setters updates the
    ''' others, so a caller who wants them to match must set each one.
    ''' </summary>
    Public Property Var_Data() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_DataColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_DataColumn, Value)
      End Set
    End Property

    Public Property Var_Ora() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_OraColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_OraColumn, Value)
      End Set
    End Property

    Public Property Var_SiglaOp() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_SiglaOpColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_SiglaOpColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' The Pre variants are separate columns from Var_Data, Var_Ora and Var_SiglaOp; nothing here
    ''' copies one set into the other, so any such copy is the caller's job.
    ''' </summary>
    Public Property Var_DataPre() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_DataPreColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_DataPreColumn, Value)
      End Set
    End Property

    Public Property Var_OraPre() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_OraPreColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_OraPreColumn, Value)
      End Set
    End Property

    Public Property Var_SiglaOpPre() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_SiglaOpPreColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_SiglaOpPreColumn, Value)
      End Set
    End Property

    ''' <summary>
    ''' Like the other paired Data and Ora columns, this date and the time below are stored as plain
    ''' strings, with no format check in either setter.
    ''' </summary>
    Public Property Var_Data_Studi() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_Data_StudiColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_Data_StudiColumn, Value)
      End Set
    End Property

    Public Property Var_Ora_Studi() As String
      Get
        Return MyBase.GetFieldString(Me.dt740_088.Var_Ora_StudiColumn)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(of String)(Me.dt740_088.Var_Ora_StudiColumn, Value)
      End Set
    End Property

  End Class

End Class
