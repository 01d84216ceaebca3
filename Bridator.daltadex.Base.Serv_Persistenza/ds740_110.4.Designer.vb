Option Strict Off
Option Explicit On

Partial Public Class ds740_110
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_110Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property D9A(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D9AColumn), Me.dt740_110.D9AColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Agri' column.
        '''</summary>
        Public Property D10Agri() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10AgriColumn), Me.dt740_110.D10AgriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10AgriColumn), value, Me.dt740_110.D10AgriColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Agri' column.
        '''</summary>
        Public ReadOnly Property D10Agri(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10AgriColumn), Me.dt740_110.D10AgriColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Prod' column.
        '''</summary>
        Public Property D10Prod() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10ProdColumn), Me.dt740_110.D10ProdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10ProdColumn), value, Me.dt740_110.D10ProdColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Prod' column.
        '''</summary>
        Public ReadOnly Property D10Prod(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10ProdColumn), Me.dt740_110.D10ProdColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Forn' column.
        '''</summary>
        Public Property D10Forn() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10FornColumn), Me.dt740_110.D10FornColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10FornColumn), value, Me.dt740_110.D10FornColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Forn' column.
        '''</summary>
        Public ReadOnly Property D10Forn(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10FornColumn), Me.dt740_110.D10FornColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10CommPiante' column.
        '''</summary>
        Public Property D10CommPiante() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10CommPianteColumn), Me.dt740_110.D10CommPianteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10CommPianteColumn), value, Me.dt740_110.D10CommPianteColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10CommPiante' column.
        '''</summary>
        Public ReadOnly Property D10CommPiante(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10CommPianteColumn), Me.dt740_110.D10CommPianteColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10EnergiaRinnov' column.
        '''</summary>
        Public Property D10EnergiaRinnov() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10EnergiaRinnovColumn), Me.dt740_110.D10EnergiaRinnovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10EnergiaRinnovColumn), value, Me.dt740_110.D10EnergiaRinnovColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10EnergiaRinnov' column.
        '''</summary>
        Public ReadOnly Property D10EnergiaRinnov(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10EnergiaRinnovColumn), Me.dt740_110.D10EnergiaRinnovColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Enoturismo' column.
        '''</summary>
        Public Property D10Enoturismo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10EnoturismoColumn), Me.dt740_110.D10EnoturismoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10EnoturismoColumn), value, Me.dt740_110.D10EnoturismoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10Enoturismo' column.
        '''</summary>
        Public ReadOnly Property D10Enoturismo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10EnoturismoColumn), Me.dt740_110.D10EnoturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10ProdBeniArt32' column.
        '''</summary>
        Public Property D10ProdBeniArt32() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10ProdBeniArt32Column), Me.dt740_110.D10ProdBeniArt32Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10ProdBeniArt32Column), value, Me.dt740_110.D10ProdBeniArt32Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10ProdBeniArt32' column.
        '''</summary>
        Public ReadOnly Property D10ProdBeniArt32(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10ProdBeniArt32Column), Me.dt740_110.D10ProdBeniArt32Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10' column.
        '''</summary>
        Public Property D10() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10Column), Me.dt740_110.D10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D10Column), value, Me.dt740_110.D10Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D10' column.
        '''</summary>
        Public ReadOnly Property D10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D10Column), Me.dt740_110.D10Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D11' column.
        '''</summary>
        Public Property D11() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D11Column), Me.dt740_110.D11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D11Column), value, Me.dt740_110.D11Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D11' column.
        '''</summary>
        Public ReadOnly Property D11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D11Column), Me.dt740_110.D11Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D12' column.
        '''</summary>
        Public Property D12() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D12Column), Me.dt740_110.D12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D12Column), value, Me.dt740_110.D12Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D12' column.
        '''</summary>
        Public ReadOnly Property D12(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D12Column), Me.dt740_110.D12Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D14' column.
        '''</summary>
        Public Property D14() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D14Column), Me.dt740_110.D14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D14Column), value, Me.dt740_110.D14Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D14' column.
        '''</summary>
        Public ReadOnly Property D14(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D14Column), Me.dt740_110.D14Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'Quot' column.
        '''</summary>
        Public Property Quot() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.QuotColumn), Me.dt740_110.QuotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.QuotColumn), value, Me.dt740_110.QuotColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'Quot' column.
        '''</summary>
        Public ReadOnly Property Quot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.QuotColumn), Me.dt740_110.QuotColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D16Impr' column.
        '''</summary>
        Public Property D16Impr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D16ImprColumn), Me.dt740_110.D16ImprColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D16ImprColumn), value, Me.dt740_110.D16ImprColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D16Impr' column.
        '''</summary>
        Public ReadOnly Property D16Impr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D16ImprColumn), Me.dt740_110.D16ImprColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D17Perd' column.
        '''</summary>
        Public Property D17Perd() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D17PerdColumn), Me.dt740_110.D17PerdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D17PerdColumn), value, Me.dt740_110.D17PerdColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D17Perd' column.
        '''</summary>
        Public ReadOnly Property D17Perd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D17PerdColumn), Me.dt740_110.D17PerdColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'PerdPiena' column.
        '''</summary>
        Public Property PerdPiena() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.PerdPienaColumn), Me.dt740_110.PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.PerdPienaColumn), value, Me.dt740_110.PerdPienaColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'PerdPiena' column.
        '''</summary>
        Public ReadOnly Property PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.PerdPienaColumn), Me.dt740_110.PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'PerdDiCui' column.
        '''</summary>
        Public Property PerdDiCui() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.PerdDiCuiColumn), Me.dt740_110.PerdDiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.PerdDiCuiColumn), value, Me.dt740_110.PerdDiCuiColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'PerdDiCui' column.
        '''</summary>
        Public ReadOnly Property PerdDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.PerdDiCuiColumn), Me.dt740_110.PerdDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D17' column.
        '''</summary>
        Public Property D17() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D17Column), Me.dt740_110.D17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D17Column), value, Me.dt740_110.D17Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D17' column.
        '''</summary>
        Public ReadOnly Property D17(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D17Column), Me.dt740_110.D17Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'Impatriati' column.
        '''</summary>
        Public Property Impatriati() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_110.ImpatriatiColumn), Me.dt740_110.ImpatriatiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|4".Contains(value.ToString()) Then
                    Dim msg As String = "Il valore {0} non e' un valore ammesso nel combo associato alla colonna Impatriati della tabella 740_110"
                    MsgBox(String.Format(msg, value.ToString), MsgBoxStyle.OkOnly)
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_110.ImpatriatiColumn), value, Me.dt740_110.ImpatriatiColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D18' column.
        '''</summary>
        Public Property D18() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D18Column), Me.dt740_110.D18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D18Column), value, Me.dt740_110.D18Column.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D18' column.
        '''</summary>
        Public ReadOnly Property D18(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D18Column), Me.dt740_110.D18Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D19Rit' column.
        '''</summary>
        Public Property D19Rit() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D19RitColumn), Me.dt740_110.D19RitColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D19RitColumn), value, Me.dt740_110.D19RitColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D19Rit' column.
        '''</summary>
        Public ReadOnly Property D19Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D19RitColumn), Me.dt740_110.D19RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D19Quo' column.
        '''</summary>
        Public Property D19Quo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D19QuoColumn), Me.dt740_110.D19QuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.D19QuoColumn), value, Me.dt740_110.D19QuoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'D19Quo' column.
        '''</summary>
        Public ReadOnly Property D19Quo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.D19QuoColumn), Me.dt740_110.D19QuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'RitNonUtil_Flag' column.
        '''</summary>
        Public Property RitNonUtil_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_110.RitNonUtil_FlagColumn), Me.dt740_110.RitNonUtil_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RitNonUtil_Flag della tabella 740_110", value.ToString()), MsgBoxStyle.OkOnly)
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt740_110.RitNonUtil_FlagColumn), value, Me.dt740_110.RitNonUtil_FlagColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'RitNonUtil' column.
        '''</summary>
        Public Property RitNonUtil() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.RitNonUtilColumn), Me.dt740_110.RitNonUtilColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dt740_110.RitNonUtilColumn), value, Me.dt740_110.RitNonUtilColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''Represents the strongly named property value for the 'RitNonUtil' column.
        '''</summary>
        Public ReadOnly Property RitNonUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_110.RitNonUtilColumn), Me.dt740_110.RitNonUtilColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
