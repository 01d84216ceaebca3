Imports System.Data.Common
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataSetBase
Imports Bridator.Framework.Base.Serv_DefBase.DatiGenerali



Partial Public Class dsTraIMP_Dichiarazione

   Inherits DataSetBase


   Partial Public Class _IMP_088Row
      Inherits DataRowBase

      ''' <summary>
      ''' Every property follows one pattern. The current cell is fetched through the base indexer
      ''' by column object, then passed with that column's name to a base helper that does the typed
      ''' read or the write. Conversion and the handling of empty cells happen in those helpers, so
      ''' all string properties here behave the same way on a missing value. A new column needs the
      ''' same pattern, with both the indexer and the name taken from the same column object. Mixing
      ''' two columns would read one cell and report the other.
      ''' </summary>
      Public Property C_FG() As String
         Get
            ' The indexer is given the column object rather than its name, so no lookup by name
            ' takes place. The column must belong to this row's table, or the DataRow indexer
            ' throws before GetFieldString is ever called.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_FGColumn), dtIMP_088.C_FGColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' The setter first reads the current cell and hands it to SetField together with the
            ' new value, so the base helper sees both. On a deleted row that preliminary read
            ' throws, and nothing is written.
            Me.SetField(MyBase.Item(dtIMP_088.C_FGColumn), value, dtIMP_088.C_FGColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' C_IrapUni is a separate column from the C_FG value above, so changing one leaves the other
      ''' exactly as it was.
      ''' </summary>
      Public Property C_IrapUni() As String
         Get
            ' MyBase.Item goes straight to the base DataRow indexer, so an indexer declared in
            ' this class could not change what the getter reads.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_IrapUniColumn), dtIMP_088.C_IrapUniColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' Assigning Nothing passes Nothing on to SetField unchanged. How a missing string is
            ' stored is decided inside that helper, not by this setter.
            Me.SetField(MyBase.Item(dtIMP_088.C_IrapUniColumn), value, dtIMP_088.C_IrapUniColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' C_ACE and C_AltroRS take the same read and write path, and neither checks the content of
      ''' the text it carries.
      ''' </summary>
      Public Property C_ACE() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_ACEColumn), dtIMP_088.C_ACEColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.C_ACEColumn), value, dtIMP_088.C_ACEColumn.ColumnName)
         End Set
      End Property
      Public Property C_AltroRS() As String
         Get
            ' The getter returns whatever GetFieldString produces for this cell. No trimming or
            ' case change happens at this level.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.C_AltroRSColumn), dtIMP_088.C_AltroRSColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.C_AltroRSColumn), value, dtIMP_088.C_AltroRSColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' TipoStampa and DisplaySt are plain strings, and no list of allowed values is checked here.
      ''' </summary>
      Public Property TipoStampa() As String
         Get
            ' TipoStampa is read as text even when its content looks numeric, and no conversion to
            ' a number happens in this getter.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.TipoStampaColumn), dtIMP_088.TipoStampaColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' Any string is passed on as given. A length limit, if the table defines one on the
            ' column, is enforced by the DataRow on write, not here.
            Me.SetField(MyBase.Item(dtIMP_088.TipoStampaColumn), value, dtIMP_088.TipoStampaColumn.ColumnName)
         End Set
      End Property
      Public Property DisplaySt() As String
         Get
            ' DisplaySt is read separately from TipoStampa, so a caller that needs both performs
            ' two independent indexer reads.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.DisplayStColumn), dtIMP_088.DisplayStColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.DisplayStColumn), value, dtIMP_088.DisplayStColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Messaggi is the only numeric field and is read through GetFieldShort rather than
      ''' GetFieldString. Because the property is typed Short, only values from -32768 to 32767 can
      ''' be assigned. Wider values must be narrowed by the caller before they reach this setter.
      ''' </summary>
      Public Property Messaggi() As Short
         Get
            ' GetFieldShort receives the raw cell object, so both the conversion to Short and the
            ' result for an empty cell come from that helper. This property only exposes the Short
            ' it returns.
            Return Me.GetFieldShort(MyBase.Item(dtIMP_088.MessaggiColumn), dtIMP_088.MessaggiColumn.ColumnName)
         End Get
         Set(ByVal value As Short)
            ' The Short is passed on as a number with no string formatting. For example, 7 reaches
            ' SetField as the value 7, not as the text "7".
            Me.SetField(MyBase.Item(dtIMP_088.MessaggiColumn), value, dtIMP_088.MessaggiColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' EseguiMes is a string column that sits next to the numeric Messaggi. The two are read and
      ''' written independently.
      ''' </summary>
      Public Property EseguiMes() As String
         Get
            ' EseguiMes comes back through GetFieldString, so this getter yields a String even
            ' though Messaggi beside it is numeric.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.EseguiMesColumn), dtIMP_088.EseguiMesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.EseguiMesColumn), value, dtIMP_088.EseguiMesColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The summary-table codes for each tax are kept in two columns, and writing one leaves the
      ''' other untouched.
      ''' </summary>
      Public Property CodTabRacc_Ires() As String
         Get
            ' The Ires code is fetched from its own column, and the Irap code is never consulted
            ' while it is read.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.CodTabRacc_IresColumn), dtIMP_088.CodTabRacc_IresColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.CodTabRacc_IresColumn), value, dtIMP_088.CodTabRacc_IresColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' CodTabRacc_Irap mirrors the Ires property, using its own column object in both the indexer
      ''' and the name argument.
      ''' </summary>
      Public Property CodTabRacc_Irap() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.CodTabRacc_IrapColumn), dtIMP_088.CodTabRacc_IrapColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.CodTabRacc_IrapColumn), value, dtIMP_088.CodTabRacc_IrapColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' BlackOut is typed String rather than Boolean, so any on or off meaning lies in the text
      ''' values that callers agree on.
      ''' </summary>
      Public Property BlackOut() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.BlackOutColumn), dtIMP_088.BlackOutColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.BlackOutColumn), value, dtIMP_088.BlackOutColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Checklist answers come as three columns per question: Yes, No and UnNec. Each column is
      ''' written on its own, and setting one does not clear or change the other two. If only one
      ''' answer may be set per question, the caller must enforce that. The same holds for every
      ''' group below.
      ''' </summary>
      Public Property ChkLst_ExpSc1NYes() As String
         Get
            ' Yes is read on its own. To learn a question's answer, a caller must read Yes, No and
            ' UnNec, since any of them may hold text.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_ExpSc1NYesColumn), dtIMP_088.ChkLst_ExpSc1NYesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' Setting Yes does not reset No. For example, writing Yes and then No leaves both
            ' columns filled.
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_ExpSc1NYesColumn), value, dtIMP_088.ChkLst_ExpSc1NYesColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_ExpSc1NNo() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_ExpSc1NNoColumn), dtIMP_088.ChkLst_ExpSc1NNoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_ExpSc1NNoColumn), value, dtIMP_088.ChkLst_ExpSc1NNoColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' UnNec is a third, separate column, not a state derived from Yes and No both being empty.
      ''' </summary>
      Public Property ChkLst_ExpSc1NUnNec() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_ExpSc1NUnNecColumn), dtIMP_088.ChkLst_ExpSc1NUnNecColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_ExpSc1NUnNecColumn), value, dtIMP_088.ChkLst_ExpSc1NUnNecColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The date and time for this checklist item are kept as two separate string columns. This
      ''' class does not parse or check their format, so the caller must keep them consistent with
      ''' each other.
      ''' </summary>
      Public Property Var_DataExpSc1N() As String
         Get
            ' Var_DataExpSc1N is typed String, so comparing or sorting two such dates goes by text
            ' order unless the caller converts them first.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.Var_DataExpSc1NColumn), dtIMP_088.Var_DataExpSc1NColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' Writing the date leaves Var_OraExpSc1N as it was, and none of the ExpSc1N answer
            ' setters above touch either column.
            Me.SetField(MyBase.Item(dtIMP_088.Var_DataExpSc1NColumn), value, dtIMP_088.Var_DataExpSc1NColumn.ColumnName)
         End Set
      End Property
      Public Property Var_OraExpSc1N() As String
         Get
            ' The time is fetched through its own column object and has no link in code to the
            ' date column just above.
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.Var_OraExpSc1NColumn), dtIMP_088.Var_OraExpSc1NColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.Var_OraExpSc1NColumn), value, dtIMP_088.Var_OraExpSc1NColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' OpzFro starts the next question group. It has the same Yes, No and UnNec layout and no
      ''' date or time columns of its own in this class.
      ''' </summary>
      Public Property ChkLst_OpzFroYes() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_OpzFroYesColumn), dtIMP_088.ChkLst_OpzFroYesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_OpzFroYesColumn), value, dtIMP_088.ChkLst_OpzFroYesColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The No column of OpzFro is read without reference to OpzFroYes, so both may report text at
      ''' once.
      ''' </summary>
      Public Property ChkLst_OpzFroNo() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_OpzFroNoColumn), dtIMP_088.ChkLst_OpzFroNoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_OpzFroNoColumn), value, dtIMP_088.ChkLst_OpzFroNoColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_OpzFroUnNec() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_OpzFroUnNecColumn), dtIMP_088.ChkLst_OpzFroUnNecColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' Writing OpzFroUnNec changes only that cell, and the group's other two answers are
            ' left for the caller to clear if needed.
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_OpzFroUnNecColumn), value, dtIMP_088.ChkLst_OpzFroUnNecColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' SocNoOp is another three-column group. The row keeps no count or summary of how many
      ''' questions have been answered.
      ''' </summary>
      Public Property ChkLst_SocNoOpYes() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_SocNoOpYesColumn), dtIMP_088.ChkLst_SocNoOpYesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_SocNoOpYesColumn), value, dtIMP_088.ChkLst_SocNoOpYesColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_SocNoOpNo() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_SocNoOpNoColumn), dtIMP_088.ChkLst_SocNoOpNoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' SocNoOpNo is written without looking at SocNoOpYes, so the order in which a caller
            ' sets the two columns decides nothing here.
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_SocNoOpNoColumn), value, dtIMP_088.ChkLst_SocNoOpNoColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_SocNoOpUnNec() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_SocNoOpUnNecColumn), dtIMP_088.ChkLst_SocNoOpUnNecColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_SocNoOpUnNecColumn), value, dtIMP_088.ChkLst_SocNoOpUnNecColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' IntPass repeats the Yes, No and UnNec pattern, with each cell fetched by its own column
      ''' object.
      ''' </summary>
      Public Property ChkLst_IntPassYes() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_IntPassYesColumn), dtIMP_088.ChkLst_IntPassYesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_IntPassYesColumn), value, dtIMP_088.ChkLst_IntPassYesColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_IntPassNo() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_IntPassNoColumn), dtIMP_088.ChkLst_IntPassNoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_IntPassNoColumn), value, dtIMP_088.ChkLst_IntPassNoColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' IntPassUnNec is read only from its own column. An empty Yes and No do not make this getter
      ''' report anything on their own.
      ''' </summary>
      Public Property ChkLst_IntPassUnNec() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_IntPassUnNecColumn), dtIMP_088.ChkLst_IntPassUnNecColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_IntPassUnNecColumn), value, dtIMP_088.ChkLst_IntPassUnNecColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' ImpCorr is another independent group. Its answers are not compared with the IntPass
      ''' answers above.
      ''' </summary>
      Public Property ChkLst_ImpCorrYes() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_ImpCorrYesColumn), dtIMP_088.ChkLst_ImpCorrYesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_ImpCorrYesColumn), value, dtIMP_088.ChkLst_ImpCorrYesColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_ImpCorrNo() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_ImpCorrNoColumn), dtIMP_088.ChkLst_ImpCorrNoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' ImpCorrNo is stored as text, so a value such as "X" or "1" is passed on as written,
            ' without any mapping to a Boolean.
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_ImpCorrNoColumn), value, dtIMP_088.ChkLst_ImpCorrNoColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_ImpCorrUnNec() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_ImpCorrUnNecColumn), dtIMP_088.ChkLst_ImpCorrUnNecColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_ImpCorrUnNecColumn), value, dtIMP_088.ChkLst_ImpCorrUnNecColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Perdite follows the same three-column layout and adds no validation between its answers.
      ''' </summary>
      Public Property ChkLst_PerditeYes() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_PerditeYesColumn), dtIMP_088.ChkLst_PerditeYesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_PerditeYesColumn), value, dtIMP_088.ChkLst_PerditeYesColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_PerditeNo() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_PerditeNoColumn), dtIMP_088.ChkLst_PerditeNoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' Setting PerditeNo never clears PerditeYes. A caller switching an answer must write
            ' both columns.
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_PerditeNoColumn), value, dtIMP_088.ChkLst_PerditeNoColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_PerditeUnNec() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_PerditeUnNecColumn), dtIMP_088.ChkLst_PerditeUnNecColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_PerditeUnNecColumn), value, dtIMP_088.ChkLst_PerditeUnNecColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' SimIrap is the last question group in this class, and its three answer columns are again
      ''' handled one at a time.
      ''' </summary>
      Public Property ChkLst_SimIrapYes() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_SimIrapYesColumn), dtIMP_088.ChkLst_SimIrapYesColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_SimIrapYesColumn), value, dtIMP_088.ChkLst_SimIrapYesColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_SimIrapNo() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_SimIrapNoColumn), dtIMP_088.ChkLst_SimIrapNoColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' SimIrapNo goes through the same SetField call shape as every string setter above,
            ' with old value, new value and column name.
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_SimIrapNoColumn), value, dtIMP_088.ChkLst_SimIrapNoColumn.ColumnName)
         End Set
      End Property
      Public Property ChkLst_SimIrapUnNec() As String
         Get
            Return Me.GetFieldString(MyBase.Item(dtIMP_088.ChkLst_SimIrapUnNecColumn), dtIMP_088.ChkLst_SimIrapUnNecColumn.ColumnName)
         End Get
         Set(ByVal value As String)
            ' SimIrapUnNec is written only here, and none of the setters above recompute other
            ' columns after it changes.
            Me.SetField(MyBase.Item(dtIMP_088.ChkLst_SimIrapUnNecColumn), value, dtIMP_088.ChkLst_SimIrapUnNecColumn.ColumnName)
         End Set
      End Property
   End Class

End Class
