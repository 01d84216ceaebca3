' Typed string accessors over the columns of one row class nested in the dataset class
' dsAnagrafica740, built on DataSetBase and DataRowBase. Each property follows the same path: the
' getter reads the row's current raw value through the DataRow indexer and hands it, with the
' column's name, to GetFieldString. The setter passes that same raw value, the new string and the
' column name to SetField(Of String). The column objects all come from dt740_088, which every
' accessor relies on, so the row must belong to a table exposing those columns before any property
' is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
    Inherits DataSetBase

    Partial Public Class _740_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Every property below repeats one pattern, so a new field is added by copying one block
        ''' and changing the column reference in all four places. The value and the reported column
        ''' name are read from separate expressions. If a copied block points them at different
        ''' columns, it reads one column while naming another. The property is always typed String,
        ''' whatever the column's stored type, so any conversion happens inside GetFieldString and
        ''' SetField rather than here.
        ''' </summary>
        Public Property Var_SiglaOp_Studi() As String
            Get
                ' Me(column) uses the DataRow indexer, which returns the current version of the
                ' value as Object, so a database null arrives as DBNull.Value. The column name is
                ' passed separately so the base helper can name the field it is converting.
                Return Me.GetFieldString(Me(dt740_088.Var_SiglaOp_StudiColumn), dt740_088.Var_SiglaOp_StudiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter first reads the existing value through the same indexer and passes it
                ' along with Value. This lets SetField compare or inspect the old content before
                ' writing. Because of that read, assigning to a row in the Deleted state raises
                ' the same DeletedRowInaccessibleException the getter would.
                Me.SetField(Of String)(Me(dt740_088.Var_SiglaOp_StudiColumn), Value, dt740_088.Var_SiglaOp_StudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_Data_Red, Var_Ora_Red and Var_SiglaOp_Red share the _Red suffix and sit together.
        ''' They differ only in the column each one binds to, so renaming a column in dt740_088
        ''' means updating the matching block here.
        ''' </summary>
        Public Property Var_Data_Red() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_Data_RedColumn), dt740_088.Var_Data_RedColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_Data_RedColumn), Value, dt740_088.Var_Data_RedColumn.ColumnName)
            End Set
        End Property

        Public Property Var_Ora_Red() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_Ora_RedColumn), dt740_088.Var_Ora_RedColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_Ora_RedColumn), Value, dt740_088.Var_Ora_RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_SiglaOp_Red uses the Var_ prefix that Var_SiglaOp_Studi also uses, while SiglaOpCtrl
        ''' and SiglaOp_Sta below do not. Callers must use each name exactly as declared, since
        ''' nothing maps between the variants.
        ''' </summary>
        Public Property Var_SiglaOp_Red() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_SiglaOp_RedColumn), dt740_088.Var_SiglaOp_RedColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_SiglaOp_RedColumn), Value, dt740_088.Var_SiglaOp_RedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatCtrl, OraCtrl and SiglaOpCtrl form a group with no underscore before the suffix. The
        ''' spelling follows the column properties of dt740_088, such as DatCtrlColumn. A property
        ''' name here must match an existing member there or the code will not compile.
        ''' </summary>
        Public Property DatCtrl() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.DatCtrlColumn), dt740_088.DatCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.DatCtrlColumn), Value, dt740_088.DatCtrlColumn.ColumnName)
            End Set
        End Property

        Public Property OraCtrl() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.OraCtrlColumn), dt740_088.OraCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.OraCtrlColumn), Value, dt740_088.OraCtrlColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOpCtrl() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.SiglaOpCtrlColumn), dt740_088.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.SiglaOpCtrlColumn), Value, dt740_088.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Data_Sta, Ora_Sta and SiglaOp_Sta are bound the same way as the groups above. Nothing in
        ''' the row ties the three together, so writing one leaves the others unchanged unless the
        ''' caller sets them too.
        ''' </summary>
        Public Property Data_Sta() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Data_StaColumn), dt740_088.Data_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Data_StaColumn), Value, dt740_088.Data_StaColumn.ColumnName)
            End Set
        End Property

        Public Property Ora_Sta() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Ora_StaColumn), dt740_088.Ora_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Ora_StaColumn), Value, dt740_088.Ora_StaColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOp_Sta() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.SiglaOp_StaColumn), dt740_088.SiglaOp_StaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.SiglaOp_StaColumn), Value, dt740_088.SiglaOp_StaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarForn and OraVarForn come as a pair. SiglaOp_Sca follows them but carries a
        ''' different suffix, so it is not a third member of this pair.
        ''' </summary>
        Public Property DatVarForn() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.DatVarFornColumn), dt740_088.DatVarFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.DatVarFornColumn), Value, dt740_088.DatVarFornColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarForn() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.OraVarFornColumn), dt740_088.OraVarFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.OraVarFornColumn), Value, dt740_088.OraVarFornColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' SiglaOp_Sca stands alone, with no other accessor here sharing its _Sca suffix.
        ''' </summary>
        Public Property SiglaOp_Sca() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.SiglaOp_ScaColumn), dt740_088.SiglaOp_ScaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.SiglaOp_ScaColumn), Value, dt740_088.SiglaOp_ScaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_DataContab and Var_OraContab, Var_DataImp and Var_OraImp, and Var_DataSC and
        ''' Var_OraSC are three pairs with the same structure. Each read returns whatever string
        ''' GetFieldString produces for its column, so an empty or null column comes back in
        ''' whatever form that helper uses for every other field.
        ''' </summary>
        Public Property Var_DataContab() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_DataContabColumn), dt740_088.Var_DataContabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_DataContabColumn), Value, dt740_088.Var_DataContabColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraContab() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_OraContabColumn), dt740_088.Var_OraContabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_OraContabColumn), Value, dt740_088.Var_OraContabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because the accessor only forwards the value, no date or time format is checked here.
        ''' Any string accepted by SetField is stored as given.
        ''' </summary>
        Public Property Var_DataImp() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_DataImpColumn), dt740_088.Var_DataImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_DataImpColumn), Value, dt740_088.Var_DataImpColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraImp() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_OraImpColumn), dt740_088.Var_OraImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_OraImpColumn), Value, dt740_088.Var_OraImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The suffix SC is used as it stands in both Var_DataSC and Var_OraSC. These names must
        ''' stay aligned with Var_DataSCColumn and Var_OraSCColumn.
        ''' </summary>
        Public Property Var_DataSC() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_DataSCColumn), dt740_088.Var_DataSCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_DataSCColumn), Value, dt740_088.Var_DataSCColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraSC() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.Var_OraSCColumn), dt740_088.Var_OraSCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.Var_OraSCColumn), Value, dt740_088.Var_OraSCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Rich group begins here and runs to the end of the class: RichVers, RichEre, RichFam,
        ''' RichQuo, RichAC, and a lettered series. Each of them is an independent string column
        ''' with the same get and set path as above.
        ''' </summary>
        Public Property RichVers() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichVersColumn), dt740_088.RichVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichVersColumn), Value, dt740_088.RichVersColumn.ColumnName)
            End Set
        End Property

        Public Property RichEre() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichEreColumn), dt740_088.RichEreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichEreColumn), Value, dt740_088.RichEreColumn.ColumnName)
            End Set
        End Property

        Public Property RichFam() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichFamColumn), dt740_088.RichFamColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichFamColumn), Value, dt740_088.RichFamColumn.ColumnName)
            End Set
        End Property

        Public Property RichQuo() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichQuoColumn), dt740_088.RichQuoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichQuoColumn), Value, dt740_088.RichQuoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichAC is a separate column from RichA and RichC. It has its own RichACColumn, so
        ''' setting it does not touch either single-letter column.
        ''' </summary>
        Public Property RichAC() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichACColumn), dt740_088.RichACColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichACColumn), Value, dt740_088.RichACColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The lettered series runs RichA through RichH, then RichL, RichM, RichN, RichP and RichQ.
        ''' Letters absent from that run have no accessor here, so code asking for one will not
        ''' compile.
        ''' </summary>
        Public Property RichA() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichAColumn), dt740_088.RichAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichAColumn), Value, dt740_088.RichAColumn.ColumnName)
            End Set
        End Property

        Public Property RichB() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichBColumn), dt740_088.RichBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichBColumn), Value, dt740_088.RichBColumn.ColumnName)
            End Set
        End Property

        Public Property RichC() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichCColumn), dt740_088.RichCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichCColumn), Value, dt740_088.RichCColumn.ColumnName)
            End Set
        End Property

        Public Property RichD() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichDColumn), dt740_088.RichDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichDColumn), Value, dt740_088.RichDColumn.ColumnName)
            End Set
        End Property

        Public Property RichE() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichEColumn), dt740_088.RichEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichEColumn), Value, dt740_088.RichEColumn.ColumnName)
            End Set
        End Property

        Public Property RichF() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichFColumn), dt740_088.RichFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichFColumn), Value, dt740_088.RichFColumn.ColumnName)
            End Set
        End Property

        Public Property RichG() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichGColumn), dt740_088.RichGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichGColumn), Value, dt740_088.RichGColumn.ColumnName)
            End Set
        End Property

        Public Property RichH() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichHColumn), dt740_088.RichHColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichHColumn), Value, dt740_088.RichHColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichL continues the lettered series after RichH. Because the letters skip, new entries
        ''' should be placed in this same order so the sequence stays easy to scan.
        ''' </summary>
        Public Property RichL() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichLColumn), dt740_088.RichLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichLColumn), Value, dt740_088.RichLColumn.ColumnName)
            End Set
        End Property

        Public Property RichM() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichMColumn), dt740_088.RichMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichMColumn), Value, dt740_088.RichMColumn.ColumnName)
            End Set
        End Property

        Public Property RichN() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichNColumn), dt740_088.RichNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichNColumn), Value, dt740_088.RichNColumn.ColumnName)
            End Set
        End Property

        Public Property RichP() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichPColumn), dt740_088.RichPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichPColumn), Value, dt740_088.RichPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RichQ is the last accessor in the row class. Like every property above, it reads the
        ''' current row version, so pending edits made inside BeginEdit are returned before EndEdit
        ''' or AcceptChanges is called.
        ''' </summary>
        Public Property RichQ() As String
            Get
                Return Me.GetFieldString(Me(dt740_088.RichQColumn), dt740_088.RichQColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt740_088.RichQColumn), Value, dt740_088.RichQColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
