Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every property follows one pattern: the column object indexes the row, and that same
        ''' column's name goes to the base helper alongside it. When adding a field, take both
        ''' arguments from the same Column property. A mismatch would pair one field's value with
        ''' another field's name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Indexing a DataRow with a DataColumn that belongs to a different table raises
                ' ArgumentException. That is why every column here comes from dtIVA_088 and not
                ' from another table with similar column names.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.FLAGColumn), Me.dtIVA_088.FLAGColumn.ColumnName)
            End Get
            Set
                ' The value is passed unchanged to the base helper. Any conversion, including how
                ' an empty string or Nothing is stored, happens there and not in this setter.
                MyBase.SetField(Me(Me.dtIVA_088.FLAGColumn), value, Me.dtIVA_088.FLAGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Change date and time are held as strings, so their format is whatever callers write.
        ''' Nothing in this row parses or validates them, and they compare as text, not as dates.
        ''' </summary>
        Public Property DatVar() As String
            Get
                ' Me(column) returns the cell's current value, and a null cell comes back as
                ' DBNull.Value rather than Nothing. Turning that into a String is left entirely to
                ' GetFieldString.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.DatVarColumn), Me.dtIVA_088.DatVarColumn.ColumnName)
            End Get
            Set
                ' The setter first reads the cell through the row's indexer. On a row already
                ' deleted from its table, that read throws DeletedRowInaccessibleException before
                ' SetField runs.
                MyBase.SetField(Me(Me.dtIVA_088.DatVarColumn), value, Me.dtIVA_088.DatVarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' OraVar holds the time as text, so ordering goes by characters. For example, "9:05" sorts
        ''' after "10:00", because '9' is compared with '1' first.
        ''' </summary>
        Public Property OraVar() As String
            Get
                ' This reads OraVarColumn the same way DatVar reads its column. Each property
                ' reaches only its own cell, so reading one time field never touches the date
                ' field.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.OraVarColumn), Me.dtIVA_088.OraVarColumn.ColumnName)
            End Get
            Set
                ' Me(column) is the first argument here. If SetField declares that parameter
                ' ByRef, Visual Basic assigns the result back through the row's indexer after the
                ' call, which is how a write would reach the cell.
                MyBase.SetField(Me(Me.dtIVA_088.OraVarColumn), value, Me.dtIVA_088.OraVarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' FlagEdit is a string column separate from FLAG. Setting either one leaves the other
        ''' unchanged, because each property indexes only its own column.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                ' Reading through the indexer uses the row's default version. For a row in the
                ' middle of an edit, that can be the proposed value rather than the committed one.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.FlagEditColumn), Me.dtIVA_088.FlagEditColumn.ColumnName)
            End Get
            Set
                ' The new value travels as a String into the same SetField used by every property.
                ' Any trimming, padding or empty-to-null handling happens there, not in this
                ' setter.
                MyBase.SetField(Me(Me.dtIVA_088.FlagEditColumn), value, Me.dtIVA_088.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ChiavePadre is a plain string property. This getter and setter do no lookup against
        ''' other rows or tables, so any matching with another record happens outside this property.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' If dtIVA_088 has no ChiavePadre column, the failure comes from the table's
                ' column property. It happens before GetFieldString is reached.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChiavePadreColumn), Me.dtIVA_088.ChiavePadreColumn.ColumnName)
            End Get
            Set
                ' The column name passed alongside the value is the only way SetField can know
                ' which field it was given. Both arguments must keep coming from
                ' ChiavePadreColumn.
                MyBase.SetField(Me(Me.dtIVA_088.ChiavePadreColumn), value, Me.dtIVA_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' ChiaveCustom is independent of ChiavePadre. Writing one key column never changes the
        ''' other, since each setter indexes only its own column.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                ' The read follows the same path as ChiavePadre: the raw cell value, possibly
                ' DBNull, goes to GetFieldString together with the column name.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.ChiaveCustomColumn), Me.dtIVA_088.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.ChiaveCustomColumn), value, Me.dtIVA_088.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Var_Data, Var_Ora and Var_SiglaOp are their own columns, separate from DatVar and
        ''' OraVar. Writing one of these sets does not change the other.
        ''' </summary>
        Public Property Var_Data() As String
            Get
                ' Var_Data is read with no parsing. Whatever text was stored, in whatever format,
                ' is returned as GetFieldString produces it.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.Var_DataColumn), Me.dtIVA_088.Var_DataColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.Var_DataColumn), value, Me.dtIVA_088.Var_DataColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Var_Ora is a string column like OraVar and is kept apart from it. Copying one to the
        ''' other must be done by the caller.
        ''' </summary>
        Public Property Var_Ora() As String
            Get
                ' The read goes through Var_OraColumn, so a value written earlier through OraVar
                ' never shows up here.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.Var_OraColumn), Me.dtIVA_088.Var_OraColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.Var_OraColumn), value, Me.dtIVA_088.Var_OraColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Var_SiglaOp is a free string column. Nothing in this property limits its length or
        ''' content.
        ''' </summary>
        Public Property Var_SiglaOp() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.Var_SiglaOpColumn), Me.dtIVA_088.Var_SiglaOpColumn.ColumnName)
            End Get
            Set
                ' The setter passes the value unchanged. Whatever limit the column itself declares
                ' is applied by the table or the base helper, not here.
                MyBase.SetField(Me(Me.dtIVA_088.Var_SiglaOpColumn), value, Me.dtIVA_088.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Calcolo and Messaggi are the only numeric fields in this row, and both are typed Short.
        ''' Callers holding an Integer must convert it first. A value outside -32768 to 32767 fails
        ''' at that conversion, as a compile error under Option Strict or an OverflowException at
        ''' run time, so it never reaches the row.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                ' The Short helper in the base class does the read conversion, and no cast happens
                ' in this getter.
                Return MyBase.GetFieldShort(Me(Me.dtIVA_088.CalcoloColumn), Me.dtIVA_088.CalcoloColumn.ColumnName)
            End Get
            Set
                ' The Short value is passed as is to the same SetField overload path the string
                ' properties use. No conversion happens here; a Short can already only hold -32768
                ' to 32767.
                MyBase.SetField(Me(Me.dtIVA_088.CalcoloColumn), value, Me.dtIVA_088.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' PronSta is a string column with no link to the numeric fields near it. This property
        ''' converts nothing between types.
        ''' </summary>
        Public Property PronSta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.PronStaColumn), Me.dtIVA_088.PronStaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.PronStaColumn), value, Me.dtIVA_088.PronStaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Messaggi follows the same pattern as Calcolo. The two are separate cells, so setting
        ''' Calcolo leaves Messaggi unchanged, and the reverse also holds.
        ''' </summary>
        Public Property Messaggi() As Short
            Get
                ' GetFieldShort receives the raw cell, which may be DBNull. What a null Messaggi
                ' becomes is decided in that helper, not in this getter.
                Return MyBase.GetFieldShort(Me(Me.dtIVA_088.MessaggiColumn), Me.dtIVA_088.MessaggiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.MessaggiColumn), value, Me.dtIVA_088.MessaggiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' EseguiMes is a String even though Messaggi next to it is a Short. A caller moving a
        ''' number between them must convert explicitly.
        ''' </summary>
        Public Property EseguiMes() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.EseguiMesColumn), Me.dtIVA_088.EseguiMesColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.EseguiMesColumn), value, Me.dtIVA_088.EseguiMesColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DaCalcolare is a String, while Calcolo is a Short. Assigning one to the other needs an
        ''' explicit conversion, and the row never keeps the two in step.
        ''' </summary>
        Public Property DaCalcolare() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.DaCalcolareColumn), Me.dtIVA_088.DaCalcolareColumn.ColumnName)
            End Get
            Set
                ' Writing DaCalcolare does not touch Calcolo or any other column. Each setter
                ' changes exactly one cell.
                MyBase.SetField(Me(Me.dtIVA_088.DaCalcolareColumn), value, Me.dtIVA_088.DaCalcolareColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The request sections are independent string columns, and nothing in this row orders them
        ''' or makes one depend on another. RichA_S3A, RichF_S1, RichF_S2 and RichF_S6 are separate
        ''' columns, not values derived from RichA or RichF.
        ''' </summary>
        Public Property RichA() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichAColumn), Me.dtIVA_088.RichAColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichAColumn), value, Me.dtIVA_088.RichAColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichA_S3A is stored in its own column. Clearing or changing RichA leaves this value as
        ''' it was.
        ''' </summary>
        Public Property RichA_S3A() As String
            Get
                ' The read goes through RichA_S3AColumn, not RichAColumn, so the two properties
                ' can hold different text at the same time.
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichA_S3AColumn), Me.dtIVA_088.RichA_S3AColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichA_S3AColumn), value, Me.dtIVA_088.RichA_S3AColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichC through RichP all repeat one pattern. A new section property must take its value
        ''' and its name from the same dtIVA_088 column property, as here.
        ''' </summary>
        Public Property RichC() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichCColumn), Me.dtIVA_088.RichCColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichCColumn), value, Me.dtIVA_088.RichCColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichDColumn), Me.dtIVA_088.RichDColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichDColumn), value, Me.dtIVA_088.RichDColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichE() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichEColumn), Me.dtIVA_088.RichEColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichEColumn), value, Me.dtIVA_088.RichEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichF is one string column. RichF_S1, RichF_S2 and RichF_S6 below are read and written
        ''' on their own, never through RichF.
        ''' </summary>
        Public Property RichF() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichFColumn), Me.dtIVA_088.RichFColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichFColumn), value, Me.dtIVA_088.RichFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichF_S1 has no link to RichF_S2 or RichF_S6. Setting all three takes three separate
        ''' assignments.
        ''' </summary>
        Public Property RichF_S1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichF_S1Column), Me.dtIVA_088.RichF_S1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichF_S1Column), value, Me.dtIVA_088.RichF_S1Column.ColumnName)
            End Set
        End Property
        
        Public Property RichF_S2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichF_S2Column), Me.dtIVA_088.RichF_S2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichF_S2Column), value, Me.dtIVA_088.RichF_S2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' There is no RichF_S3, S4 or S5 property in this row. Only S1, S2 and S6 are exposed for
        ''' the F section.
        ''' </summary>
        Public Property RichF_S6() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichF_S6Column), Me.dtIVA_088.RichF_S6Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichF_S6Column), value, Me.dtIVA_088.RichF_S6Column.ColumnName)
            End Set
        End Property
        
        Public Property RichH() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichHColumn), Me.dtIVA_088.RichHColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichHColumn), value, Me.dtIVA_088.RichHColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichJ() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichJColumn), Me.dtIVA_088.RichJColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichJColumn), value, Me.dtIVA_088.RichJColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichK() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichKColumn), Me.dtIVA_088.RichKColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichKColumn), value, Me.dtIVA_088.RichKColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichVM and RichVN are distinct columns from RichV. A string equal to "V" in RichV says
        ''' nothing about the other two.
        ''' </summary>
        Public Property RichVM() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichVMColumn), Me.dtIVA_088.RichVMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichVMColumn), value, Me.dtIVA_088.RichVMColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichVN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichVNColumn), Me.dtIVA_088.RichVNColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichVNColumn), value, Me.dtIVA_088.RichVNColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichL() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichLColumn), Me.dtIVA_088.RichLColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichLColumn), value, Me.dtIVA_088.RichLColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichO uses the same get and set pair as the other sections. Changes to it go only
        ''' through SetField and RichOColumn.
        ''' </summary>
        Public Property RichO() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichOColumn), Me.dtIVA_088.RichOColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichOColumn), value, Me.dtIVA_088.RichOColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichS() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichSColumn), Me.dtIVA_088.RichSColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichSColumn), value, Me.dtIVA_088.RichSColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichV() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichVColumn), Me.dtIVA_088.RichVColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichVColumn), value, Me.dtIVA_088.RichVColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichW() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichWColumn), Me.dtIVA_088.RichWColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichWColumn), value, Me.dtIVA_088.RichWColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichComp is an ordinary string column like the single-letter sections. The property does
        ''' no combining of other columns.
        ''' </summary>
        Public Property RichComp() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichCompColumn), Me.dtIVA_088.RichCompColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichCompColumn), value, Me.dtIVA_088.RichCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichT() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichTColumn), Me.dtIVA_088.RichTColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichTColumn), value, Me.dtIVA_088.RichTColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichVG is separate from RichV, RichVM and RichVN. Each is indexed by its own column
        ''' object.
        ''' </summary>
        Public Property RichVG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichVGColumn), Me.dtIVA_088.RichVGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_088.RichVGColumn), value, Me.dtIVA_088.RichVGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RichP is the last section property. Like every other property here, it does no
        ''' validation and passes both the cell value and the name to the base helpers.
        ''' </summary>
        Public Property RichP() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_088.RichPColumn), Me.dtIVA_088.RichPColumn.ColumnName)
            End Get
            Set
                ' Reading Me(RichPColumn) before the call means that, on a deleted row, this
                ' setter throws before SetField is entered.
                MyBase.SetField(Me(Me.dtIVA_088.RichPColumn), value, Me.dtIVA_088.RichPColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
