' Typed row accessors for the dt740_152 table, where every property maps to exactly one column.
' Reads go through the base class's type-specific GetField helpers and writes through its shared
' SetField helper. Each getter takes the raw current value with the DataRow indexer Me(column) and
' passes it, with the column's name, to the helper, so conversion and null handling belong to the
' base row rather than to this class. Most Long columns come as a pair: a read/write property that
' fixes GetFieldlong's flag at False, and a read-only overload that forwards a caller-supplied
' bolNegative. No property keeps state of its own; all values live in the underlying DataRow.
Imports System.Data.Odbc
Imports System
Imports System.Data
Partial Public Class ds740_152
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_152Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Metodi Generati"

        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no extra flag, unlike GetFieldlong;
        ''' the setter writes through the same SetField used for every column type, and adds no
        ''' range check before the write.
        ''' </summary>
        Public Property New_MesiT1() As Short
            Get
                ' Me(column) is the DataRow indexer using the default row version; on a row in the
                ' Deleted state that indexer throws before GetFieldShort is ever reached.
                Return MyBase.GetFieldShort(Me(dt740_152.New_MesiT1Column), dt740_152.New_MesiT1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The column object locates the cell while the column name is passed separately,
                ' so both must name the same column; when copying a property to add a field,
                ' change both references together or the write and its label will disagree.
                MyBase.SetField(Me(dt740_152.New_MesiT1Column), Value, dt740_152.New_MesiT1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Short pattern as New_MesiT1 but over its own column; the two properties share no
        ''' value, and setting one leaves the other unchanged.
        ''' </summary>
        Public Property New_MesiC1() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.New_MesiC1Column), dt740_152.New_MesiC1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_152.New_MesiC1Column), Value, dt740_152.New_MesiC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declared Short although named as a flag: nothing here limits it to 0 or 1, so any Short
        ''' the caller assigns reaches SetField as is.
        ''' </summary>
        Public Property New_Flag_MM() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.New_Flag_MMColumn), dt740_152.New_Flag_MMColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_152.New_Flag_MMColumn), Value, dt740_152.New_Flag_MMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Another plain Short column; it is stored as given and not computed from the surrounding
        ''' fields by this class.
        ''' </summary>
        Public Property New_Cal_Tot() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.New_Cal_TotColumn), dt740_152.New_Cal_TotColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_152.New_Cal_TotColumn), Value, dt740_152.New_Cal_TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form always passes False to GetFieldlong and is the only form with a
        ''' setter, so a caller that needs the other flag setting must read through the overload
        ''' below.
        ''' </summary>
        Public Property New_TRedIvsQuo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedIvsQuoColumn), dt740_152.New_TRedIvsQuoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.New_TRedIvsQuoColumn), Value, dt740_152.New_TRedIvsQuoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of the same column, told apart only by its Boolean parameter, which
        ''' it forwards unchanged; for example New_TRedIvsQuo(False) makes exactly the same
        ''' GetFieldlong call as the parameterless New_TRedIvsQuo.
        ''' </summary>
        Public ReadOnly Property New_TRedIvsQuo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedIvsQuoColumn), dt740_152.New_TRedIvsQuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair shape as New_TRedIvsQuo but a separate cell; writing one never touches the
        ''' other, and any link between them is up to the caller.
        ''' </summary>
        Public Property New_TRedIvsQuoPerd() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedIvsQuoPerdColumn), dt740_152.New_TRedIvsQuoPerdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.New_TRedIvsQuoPerdColumn), Value, dt740_152.New_TRedIvsQuoPerdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative unchanged; with False it matches the read/write getter above, and
        ''' with True it is the only way to read this column with that flag set.
        ''' </summary>
        Public ReadOnly Property New_TRedIvsQuoPerd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedIvsQuoPerdColumn), dt740_152.New_TRedIvsQuoPerdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_TRedImpresa() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedImpresaColumn), dt740_152.New_TRedImpresaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.New_TRedImpresaColumn), Value, dt740_152.New_TRedImpresaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only companion of New_TRedImpresa; the flag affects only the read path, since
        ''' SetField has no corresponding parameter.
        ''' </summary>
        Public ReadOnly Property New_TRedImpresa(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedImpresaColumn), dt740_152.New_TRedImpresaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_TRedIvs() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedIvsColumn), dt740_152.New_TRedIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.New_TRedIvsColumn), Value, dt740_152.New_TRedIvsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding overload for New_TRedIvs; both forms read the same cell through the same
        ''' indexer call.
        ''' </summary>
        Public ReadOnly Property New_TRedIvs(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_TRedIvsColumn), dt740_152.New_TRedIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column read through GetFieldString; New_Dal, New_Al, New_RDal and New_RAl are all
        ''' plain strings here, so this class applies no parsing, format or ordering rule between
        ''' them.
        ''' </summary>
        Public Property New_Dal() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_DalColumn), dt740_152.New_DalColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The value is passed to SetField exactly as given, with no trimming or
                ' substitution, so an empty string or Nothing reaches the base helper as is.
                MyBase.SetField(Me(dt740_152.New_DalColumn), Value, dt740_152.New_DalColumn.ColumnName)
            End Set
        End Property

        Public Property New_Al() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_AlColumn), dt740_152.New_AlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_152.New_AlColumn), Value, dt740_152.New_AlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Independent of New_Dal and New_Al: each of the four string properties has its own
        ''' column, and none is derived from another.
        ''' </summary>
        Public Property New_RDal() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_RDalColumn), dt740_152.New_RDalColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_152.New_RDalColumn), Value, dt740_152.New_RDalColumn.ColumnName)
            End Set
        End Property

        Public Property New_RAl() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_RAlColumn), dt740_152.New_RAlColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_152.New_RAlColumn), Value, dt740_152.New_RAlColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long pair like the amounts above; its setter takes only the value, so bolNegative
        ''' affects reads only and never how the amount is stored.
        ''' </summary>
        Public Property New_RedCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_RedCPBColumn), dt740_152.New_RedCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.New_RedCPBColumn), Value, dt740_152.New_RedCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_RedCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_RedCPBColumn), dt740_152.New_RedCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same read/write plus read-only pair, over a column separate from New_RedCPB; no total or
        ''' relation between the two is kept here.
        ''' </summary>
        Public Property New_RedMistaCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_RedMistaCPBColumn), dt740_152.New_RedMistaCPBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.New_RedMistaCPBColumn), Value, dt740_152.New_RedMistaCPBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property New_RedMistaCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.New_RedMistaCPBColumn), dt740_152.New_RedMistaCPBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A String, although the neighbouring amounts are Long, so a caller that combines it with
        ''' them must convert it explicitly.
        ''' </summary>
        Public Property New_RedEffettivo() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_RedEffettivoColumn), dt740_152.New_RedEffettivoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt740_152.New_RedEffettivoColumn), Value, dt740_152.New_RedEffettivoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RedMin and IVSMin lack the New_ prefix but follow the identical pair pattern; the prefix
        ''' changes no behaviour in this class.
        ''' </summary>
        Public Property RedMin() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.RedMinColumn), dt740_152.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.RedMinColumn), Value, dt740_152.RedMinColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload; RedMin(False) and RedMin return the same value, since both call
        ''' GetFieldlong with the same column and flag.
        ''' </summary>
        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.RedMinColumn), dt740_152.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVSMin() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.IVSMinColumn), dt740_152.IVSMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.IVSMinColumn), Value, dt740_152.IVSMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVSMin(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.IVSMinColumn), dt740_152.IVSMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read without a flag; nothing in this class ties it to Maternita, so setting
        ''' CalcMat does not recompute that amount.
        ''' </summary>
        Public Property CalcMat() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.CalcMatColumn), dt740_152.CalcMatColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_152.CalcMatColumn), Value, dt740_152.CalcMatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long column with the usual pair; its value comes only from the row, never from CalcMat.
        ''' </summary>
        Public Property Maternita() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.MaternitaColumn), dt740_152.MaternitaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.MaternitaColumn), Value, dt740_152.MaternitaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Maternita(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.MaternitaColumn), dt740_152.MaternitaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Read/write with the flag fixed at False; use the QuoteAss(Boolean) overload for a read
        ''' with a chosen flag.
        ''' </summary>
        Public Property QuoteAss() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.QuoteAssColumn), dt740_152.QuoteAssColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.QuoteAssColumn), Value, dt740_152.QuoteAssColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoteAss(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.QuoteAssColumn), dt740_152.QuoteAssColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short like New_Flag_MM and equally unrestricted: any Short is accepted by the setter.
        ''' </summary>
        Public Property ContrVers_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.ContrVers_FlagColumn), dt740_152.ContrVers_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt740_152.ContrVers_FlagColumn), Value, dt740_152.ContrVers_FlagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Separate Long column from ContrVers_Flag; the flag does not gate reading or writing this
        ''' amount here.
        ''' </summary>
        Public Property ContrVersSucc() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.ContrVersSuccColumn), dt740_152.ContrVersSuccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.ContrVersSuccColumn), Value, dt740_152.ContrVersSuccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrVersSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.ContrVersSuccColumn), dt740_152.ContrVersSuccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pair pattern; each read or write goes directly to the row with no caching, so a
        ''' change made through the DataRow indexer is visible on the next read.
        ''' </summary>
        Public Property ContrPrevNoF24() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.ContrPrevNoF24Column), dt740_152.ContrPrevNoF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.ContrPrevNoF24Column), Value, dt740_152.ContrPrevNoF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrPrevNoF24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.ContrPrevNoF24Column), dt740_152.ContrPrevNoF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CredAnnoPrec and CredAnnoPrecF24 are separate columns; this class neither sums nor
        ''' compares them.
        ''' </summary>
        Public Property CredAnnoPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.CredAnnoPrecColumn), dt740_152.CredAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.CredAnnoPrecColumn), Value, dt740_152.CredAnnoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredAnnoPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.CredAnnoPrecColumn), dt740_152.CredAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredAnnoPrecF24() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.CredAnnoPrecF24Column), dt740_152.CredAnnoPrecF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.CredAnnoPrecF24Column), Value, dt740_152.CredAnnoPrecF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredAnnoPrecF24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.CredAnnoPrecF24Column), dt740_152.CredAnnoPrecF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Long pair following the same rules: read/write with the flag at False, plus a read-only
        ''' flagged overload.
        ''' </summary>
        Public Property ResRimborso() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.ResRimborsoColumn), dt740_152.ResRimborsoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt740_152.ResRimborsoColumn), Value, dt740_152.ResRimborsoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ResRimborso(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.ResRimborsoColumn), dt740_152.ResRimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Declared Overloads, so it overloads by signature any same-named member inherited from
        ''' the base row rather than hiding it by name; it still reads with the flag fixed at False.
        ''' </summary>
        Public Overloads Property DebCred() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt740_152.DebCredColumn), dt740_152.DebCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes through SetField in the same way as every other Long column, with the
                ' value and the column name passed together.
                MyBase.SetField(Me(dt740_152.DebCredColumn), Value, dt740_152.DebCredColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
