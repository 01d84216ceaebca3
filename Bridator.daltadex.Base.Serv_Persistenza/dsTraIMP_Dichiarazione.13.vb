Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

	Partial Public Class _IMP_072Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "VariazExArt_TOT"
        ''' <summary>
        ''' This field is exposed only through this read-only flagged overload, so it cannot be set
        ''' through this row. A caller wanting the plain read passes False.
        ''' </summary>
        Public Overloads ReadOnly Property VariazExArt_TOT(ByVal bolNegative As Boolean) As Long
            Get
                ' The row is indexed by the column object, while the helper gets the column name.
                ' Both come from the same column, so a rename or column swap must change both
                ' lines together.
                Dim dc As DataColumn = dtIMP_072.VariazExArt_TOTColumn
                ' Calls in this file are unqualified rather than made through MyBase, as in the
                ' sibling partial file. A GetFieldlong or SetField declared in this class with a
                ' matching signature would therefore be bound here ahead of the base class member.
                Return GetFieldlong(Me(dc), dtIMP_072.VariazExArt_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "RapprLimDed"
        ''' <summary>
        ''' Whole-amount field stored as Long. The parameterless getter always passes False as the
        ''' sign flag, so RapprLimDed and RapprLimDed(False) return the same value.
        ''' </summary>
        Public Overloads Property RapprLimDed() As Long
            Get
                ' The column object is looked up again on every get from the table's column
                ' property rather than held in a field, so each read indexes whatever column that
                ' property returns at the time of the call.
                Dim dc As DataColumn = dtIMP_072.RapprLimDedColumn
                ' The row value is passed as read, and any handling of a missing or DBNull value
                ' is left to GetFieldlong.
                Return GetFieldlong(Me(dc), dtIMP_072.RapprLimDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Nothing in this setter changes the sign or range of Value. A caller assigning
                ' -250 hands -250 to SetField, and any check on that value is left to the helper.
                Dim dc As DataColumn = dtIMP_072.RapprLimDedColumn
                ' The value is written through SetField(Of Long) with the column name, not
                ' assigned straight into the row, so all writes go through the same helper as the
                ' other fields.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.RapprLimDedColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that forwards the caller's sign flag to GetFieldlong. It has no
        ''' setter, and writes go through the parameterless property.
        ''' </summary>
        Public Overloads ReadOnly Property RapprLimDed(ByVal bolNegative As Boolean) As Long
            Get
                ' Because this overload takes a Boolean and is ReadOnly, a call such as
                ' RapprLimDed(True) binds here. An assignment such as RapprLimDed = 100 always
                ' binds to the parameterless setter above.
                Dim dc As DataColumn = dtIMP_072.RapprLimDedColumn
                ' For a stored 500, RapprLimDed(True) and RapprLimDed start from the same cell
                ' value. Any difference between their results comes only from how GetFieldlong
                ' uses the True flag.
                Return GetFieldlong(Me(dc), dtIMP_072.RapprLimDedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SpesePiuEs"
        ''' <summary>
        ''' Same pattern as the other fields: the plain get and set use flag False, and the overload
        ''' below forwards the caller's flag.
        ''' </summary>
        Public Overloads Property SpesePiuEs() As Long
            Get
                ' Indexing the row by column returns the DataRow's default version of the cell.
                ' That is the proposed value while an edit is open and the current value
                ' otherwise, so an uncommitted write through the setter is what this getter sees.
                Dim dc As DataColumn = dtIMP_072.SpesePiuEsColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SpesePiuEsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SpesePiuEsColumn
                ' The type argument is fixed to Long explicitly. The helper is therefore
                ' instantiated for Long whatever type the first argument, an Object cell value,
                ' happens to hold.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SpesePiuEsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' All three members of this region name SpesePiuEsColumn. Changing the column in one of
        ''' them without the others would make reads and writes of this field touch different cells.
        ''' </summary>
        Public Overloads ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpesePiuEsColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SpesePiuEsColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "AltreSpSost"
        ''' <summary>
        ''' AltreSpSost has the same three-member shape as the fields around it: a get that passes
        ''' False, a set through SetField(Of Long), and a ReadOnly read that forwards the caller's
        ''' flag.
        ''' </summary>
        Public Overloads Property AltreSpSost() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AltreSpSostColumn
                ' If the row has been deleted, the DataRow indexer on Me(dc) throws before
                ' GetFieldlong is reached, because a deleted row has no current value to read.
                Return GetFieldlong(Me(dc), dtIMP_072.AltreSpSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.AltreSpSostColumn
                SetField(Of Long)(Me(dc), Value, dtIMP_072.AltreSpSostColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltreSpSost(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AltreSpSostColumn
                ' The column property is read twice, once into dc and once for its name. Both
                ' reads go to the same property, so they refer to one column as long as that
                ' property returns the same object each time.
                Return GetFieldlong(Me(dc), dtIMP_072.AltreSpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "AltreSpese"
        Public Overloads Property AltreSpese() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AltreSpeseColumn
                Return GetFieldlong(Me(dc), dtIMP_072.AltreSpeseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.AltreSpeseColumn
                ' Writes go through SetField rather than an assignment to Me(dc). Whatever
                ' SetField does with the column name therefore applies only to writes made through
                ' this property, and a direct Me(dc) assignment elsewhere would skip it.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.AltreSpeseColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltreSpese(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AltreSpeseColumn
                Return GetFieldlong(Me(dc), dtIMP_072.AltreSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SpeseRapp_c1"
        ''' <summary>
        ''' SpeseRapp_c1 and SpeseRapp_c2 are separate columns with identical accessors. Writing
        ''' either one feeds nothing else in the row automatically.
        ''' </summary>
        Public Overloads Property SpeseRapp_c1() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpeseRapp_c1Column
                Return GetFieldlong(Me(dc), dtIMP_072.SpeseRapp_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SpeseRapp_c1Column
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SpeseRapp_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpeseRapp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpeseRapp_c1Column
                Return GetFieldlong(Me(dc), dtIMP_072.SpeseRapp_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SpeseRapp_c2"
        Public Overloads Property SpeseRapp_c2() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpeseRapp_c2Column
                Return GetFieldlong(Me(dc), dtIMP_072.SpeseRapp_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SpeseRapp_c2Column
                ' For example, a caller that writes SpeseRapp_c1 = 300 and then SpeseRapp_c2 = 200
                ' has stored two cells and nothing more. The total below is still whatever it held
                ' before.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SpeseRapp_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpeseRapp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpeseRapp_c2Column
                Return GetFieldlong(Me(dc), dtIMP_072.SpeseRapp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SpeseTOT"
        ''' <summary>
        ''' The setter stores the value passed in as is. These accessors do not add up SpeseRapp_c1
        ''' or SpeseRapp_c2, so whoever writes the parts keeps this total in step.
        ''' </summary>
        Public Overloads Property SpeseTOT() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpeseTOTColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SpeseTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SpeseTOTColumn
                ' To keep the example consistent, the caller assigns SpeseTOT = 500 itself. If
                ' SpeseRapp_c2 later changes to 250, SpeseTOT keeps returning 500 until it is
                ' assigned 550.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SpeseTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpeseTOT(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpeseTOTColumn
                ' A flagged read of a total starts from the stored cell. SpeseTOT(True) therefore
                ' reflects the last assigned total, not the current parts.
                Return GetFieldlong(Me(dc), dtIMP_072.SpeseTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SpManutenzione"
        ''' <summary>
        ''' Same pattern as the other fields. The flag is only passed to GetFieldlong on reads and
        ''' never affects what the setter stores.
        ''' </summary>
        Public Overloads Property SpManutenzione() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpManutenzioneColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SpManutenzioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SpManutenzioneColumn
                ' A caller compiled with Option Strict Off may assign a Decimal here. VB converts
                ' it to Long at the call site by rounding to the nearest even integer, so 12.5 is
                ' stored as 12 and 13.5 as 14.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SpManutenzioneColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpManutenzione(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpManutenzioneColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SpManutenzioneColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Art105_c1"
        ''' <summary>
        ''' Art105_c1, Art106_c2 and AltriAccSval are the three columns named in the AccSvalTOT
        ''' summary. Each one is written on its own through its own setter.
        ''' </summary>
        Public Overloads Property Art105_c1() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.Art105_c1Column
                Return GetFieldlong(Me(dc), dtIMP_072.Art105_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.Art105_c1Column
                SetField(Of Long)(Me(dc), Value, dtIMP_072.Art105_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Art105_c1(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.Art105_c1Column
                Return GetFieldlong(Me(dc), dtIMP_072.Art105_c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Art106_c2"
        Public Overloads Property Art106_c2() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.Art106_c2Column
                Return GetFieldlong(Me(dc), dtIMP_072.Art106_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.Art106_c2Column
                ' The setter stores only this column. Art105_c1 and AltriAccSval keep their
                ' earlier values when Art106_c2 changes.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.Art106_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Art106_c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.Art106_c2Column
                Return GetFieldlong(Me(dc), dtIMP_072.Art106_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "AltriAccSval"
        Public Overloads Property AltriAccSval() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AltriAccSvalColumn
                Return GetFieldlong(Me(dc), dtIMP_072.AltriAccSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.AltriAccSvalColumn
                SetField(Of Long)(Me(dc), Value, dtIMP_072.AltriAccSvalColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AltriAccSval(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AltriAccSvalColumn
                ' The flagged read passes the same column and name as the plain getter, so this
                ' overload reads the same cell as AltriAccSval.
                Return GetFieldlong(Me(dc), dtIMP_072.AltriAccSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "AccSvalTOT"
        ''' <summary>
        ''' Stored as given, like the other totals. Nothing here derives it from Art105_c1,
        ''' Art106_c2 or AltriAccSval.
        ''' </summary>
        Public Overloads Property AccSvalTOT() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AccSvalTOTColumn
                Return GetFieldlong(Me(dc), dtIMP_072.AccSvalTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.AccSvalTOTColumn
                ' With Art105_c1 = 1000, Art106_c2 = 0 and AltriAccSval = 250, the caller assigns
                ' 1250 here. Until that write, AccSvalTOT returns whatever total was stored last.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.AccSvalTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property AccSvalTOT(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.AccSvalTOTColumn
                Return GetFieldlong(Me(dc), dtIMP_072.AccSvalTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SinistriAltro"
        ''' <summary>
        ''' SinistriAltro, SinistriC3 and Sinistri_c2 differ only in the column they name. Copying
        ''' one block to add a field means changing all six column references inside it: the dc line
        ''' and the name argument in each of the get, the set and the flagged read.
        ''' </summary>
        Public Overloads Property SinistriAltro() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SinistriAltroColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SinistriAltroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SinistriAltroColumn
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SinistriAltroColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SinistriAltro(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SinistriAltroColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SinistriAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SinistriC3"
        Public Overloads Property SinistriC3() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SinistriC3Column
                Return GetFieldlong(Me(dc), dtIMP_072.SinistriC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SinistriC3Column
                ' The value lands only in SinistriC3Column. SinistriTOT is not touched by this
                ' write.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SinistriC3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SinistriC3Column
                Return GetFieldlong(Me(dc), dtIMP_072.SinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "Sinistri_c2"
        Public Overloads Property Sinistri_c2() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.Sinistri_c2Column
                Return GetFieldlong(Me(dc), dtIMP_072.Sinistri_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.Sinistri_c2Column
                SetField(Of Long)(Me(dc), Value, dtIMP_072.Sinistri_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Sinistri_c2(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.Sinistri_c2Column
                Return GetFieldlong(Me(dc), dtIMP_072.Sinistri_c2Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SinistriTOT"
        ''' <summary>
        ''' Stored as given. These accessors do not build it from SinistriAltro, SinistriC3 or
        ''' Sinistri_c2, so the caller keeps them consistent.
        ''' </summary>
        Public Overloads Property SinistriTOT() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SinistriTOTColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SinistriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SinistriTOTColumn
                ' For example, with SinistriAltro = 40, SinistriC3 = 60 and Sinistri_c2 = 0, the
                ' matching total is 100. Only an explicit assignment here puts 100 into
                ' SinistriTOTColumn.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SinistriTOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SinistriTOTColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "SpEccQuotaDed"
        Public Overloads Property SpEccQuotaDed() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpEccQuotaDedColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SpEccQuotaDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.SpEccQuotaDedColumn
                ' The setter has no branch on Value, so zero and negative amounts are stored the
                ' same way as positive ones.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.SpEccQuotaDedColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SpEccQuotaDed(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.SpEccQuotaDedColumn
                Return GetFieldlong(Me(dc), dtIMP_072.SpEccQuotaDedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "DiffCambiAum"
        Public Overloads Property DiffCambiAum() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.DiffCambiAumColumn
                Return GetFieldlong(Me(dc), dtIMP_072.DiffCambiAumColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.DiffCambiAumColumn
                SetField(Of Long)(Me(dc), Value, dtIMP_072.DiffCambiAumColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property DiffCambiAum(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.DiffCambiAumColumn
                ' With bolNegative True, this read forwards True unchanged and applies no negation
                ' itself. Any sign change seen in DiffCambiAum(True) happens inside GetFieldlong.
                Return GetFieldlong(Me(dc), dtIMP_072.DiffCambiAumColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "P_SedeMan"
        ''' <summary>
        ''' The P_ fields follow the same pattern as the others. Each property keeps its own column,
        ''' and the getter and setter must name the same one.
        ''' </summary>
        Public Overloads Property P_SedeMan() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.P_SedeManColumn
                Return GetFieldlong(Me(dc), dtIMP_072.P_SedeManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.P_SedeManColumn
                ' Only P_SedeManColumn receives Value. The neighbouring P_ columns such as P_Sede
                ' are separate cells and are not updated with it.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.P_SedeManColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property P_SedeMan(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.P_SedeManColumn
                Return GetFieldlong(Me(dc), dtIMP_072.P_SedeManColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "P_Rimanenza"
        Public Overloads Property P_Rimanenza() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.P_RimanenzaColumn
                Return GetFieldlong(Me(dc), dtIMP_072.P_RimanenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.P_RimanenzaColumn
                SetField(Of Long)(Me(dc), Value, dtIMP_072.P_RimanenzaColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property P_Rimanenza(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.P_RimanenzaColumn
                ' The flag is forwarded as given, so P_Rimanenza(False) returns what the
                ' parameterless P_Rimanenza getter returns for the same row.
                Return GetFieldlong(Me(dc), dtIMP_072.P_RimanenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "P_Opere"
        Public Overloads Property P_Opere() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.P_OpereColumn
                Return GetFieldlong(Me(dc), dtIMP_072.P_OpereColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.P_OpereColumn
                SetField(Of Long)(Me(dc), Value, dtIMP_072.P_OpereColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property P_Opere(ByVal bolNegative As Boolean) As Long
            Get
                Dim dc As DataColumn = dtIMP_072.P_OpereColumn
                ' Like every flagged read in this file, this overload has no setter. Assigning
                ' through P_Opere(True) is not possible, and writes go through the parameterless
                ' property.
                Return GetFieldlong(Me(dc), dtIMP_072.P_OpereColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "P_Sede"
        ''' <summary>
        ''' Unlike the other fields in this row, P_Sede has no flagged read-only overload. A call
        ''' such as P_Sede(True) does not resolve to a flagged read here, so callers that need the
        ''' flag cannot use it on this field.
        ''' </summary>
        Public Overloads Property P_Sede() As Long
            Get
                Dim dc As DataColumn = dtIMP_072.P_SedeColumn
                ' The getter passes False just as the other plain getters do. That is the only
                ' read form this field offers.
                Return GetFieldlong(Me(dc), dtIMP_072.P_SedeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim dc As DataColumn = dtIMP_072.P_SedeColumn
                ' Writes use the same SetField(Of Long) path as the other fields, so P_Sede is
                ' stored like every other amount even though it has only one read form.
                SetField(Of Long)(Me(dc), Value, dtIMP_072.P_SedeColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
