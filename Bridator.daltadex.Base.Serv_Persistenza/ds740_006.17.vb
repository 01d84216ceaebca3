' Exposes the columns of one typed data row as strongly typed Visual Basic properties, each bound
' to a single column of the dt740_006 table. Every getter looks up its column through dt740_006,
' reads the raw cell with the DataRow indexer, and hands the cell and the column's name to a
' base-class helper that returns the typed value. Long columns come in pairs: a read/write
' property that always passes False as the sign flag, and a read-only overload that lets the
' caller choose the flag. String and Short columns have one read/write property and no flag. The
' Class Member Declarations region is empty, so each read goes back to the DataRow and each write
' goes through SetField, and the properties can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient

Partial Public Class ds740_006
    Inherits DataSetBase
#Region " _740_006DataTable "
    Partial Public Class _740_006Row
        Inherits DataRowBase
#Region " Class Member Declarations "
#End Region
        ''' <summary>
        ''' Read-only overload for the c2 amount. It resolves FabbStrumImp_c2Column on dt740_006,
        ''' reads the cell through the DataRow indexer and passes bolNegative unchanged to
        ''' GetFieldlong. How the flag changes the returned number is decided inside GetFieldlong
        ''' alone.
        ''' </summary>
        Public ReadOnly Property FabbStrumImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.FabbStrumImp_c2Column), Me.dt740_006.FabbStrumImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Parameterless read/write form of the c4 amount. Traced: FabbStrumImp_c4 and
        ''' FabbStrumImp_c4(False) make identical GetFieldlong calls with the same cell, the same
        ''' column name and False, so both return the same value for the same row state.
        ''' </summary>
        Public Property FabbStrumImp_c4() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.FabbStrumImp_c4Column), Me.dt740_006.FabbStrumImp_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The cell is read through MyBase.Item before the call, so SetField receives the
                ' current cell content, the new Long and the column name together. Because
                ' ColumnName is read at run time from the table's column object, renaming the
                ' column in dt740_006 needs no change here.
                SetField(MyBase.Item(Me.dt740_006.FabbStrumImp_c4Column), value, Me.dt740_006.FabbStrumImp_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic tells the two c4 properties apart by their parameter lists. A call with no
        ''' argument reaches the read/write form above, and a call with one Boolean reaches this
        ''' read-only form. Writes can only go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property FabbStrumImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.FabbStrumImp_c4Column), Me.dt740_006.FabbStrumImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The AltriFabbImp amounts repeat the FabbStrumImp pattern on their own columns. Each
        ''' property names its column directly, so copying a property to add a new amount means
        ''' changing the column reference in the getter, in the setter and in the overload.
        ''' </summary>
        Public Property AltriFabbImp_c2() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.AltriFabbImp_c2Column), Me.dt740_006.AltriFabbImp_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.AltriFabbImp_c2Column), value, Me.dt740_006.AltriFabbImp_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same cell as the parameterless AltriFabbImp_c2. Only the third GetFieldlong argument
        ''' differs: here it comes from the caller instead of being fixed at False.
        ''' </summary>
        Public ReadOnly Property AltriFabbImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.AltriFabbImp_c2Column), Me.dt740_006.AltriFabbImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Second AltriFabbImp amount. Its getter and setter both use AltriFabbImp_c4Column,
        ''' keeping reads and writes on the same cell.
        ''' </summary>
        Public Property AltriFabbImp_c4() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.AltriFabbImp_c4Column), Me.dt740_006.AltriFabbImp_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.AltriFabbImp_c4Column), value, Me.dt740_006.AltriFabbImp_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of the same c4 cell. With bolNegative set to False it matches the
        ''' parameterless getter.
        ''' </summary>
        Public ReadOnly Property AltriFabbImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.AltriFabbImp_c4Column), Me.dt740_006.AltriFabbImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of three groups of five text fields (Tipo, Stato, AnnDecor, AnnRich, Pr) sharing
        ''' the suffix _1. Groups _2 and _3 repeat the same five names on their own columns, so a
        ''' change made to one group is not picked up by the others.
        ''' </summary>
        Public Property AgevTerrTipo_1() As String
            Get
                ' Text getters call GetFieldString with only the cell and the column name, with no
                ' sign flag. Any handling of empty or null cells therefore lies in GetFieldString,
                ' not in this property.
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrTipo_1Column), Me.dt740_006.AgevTerrTipo_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The same SetField name receives String values here and Long or Short values in
                ' the other setters, so its value parameter accepts all three types.
                SetField(MyBase.Item(Me.dt740_006.AgevTerrTipo_1Column), value, Me.dt740_006.AgevTerrTipo_1Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrStato_1() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrStato_1Column), Me.dt740_006.AgevTerrStato_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrStato_1Column), value, Me.dt740_006.AgevTerrStato_1Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnDecor_1() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrAnnDecor_1Column), Me.dt740_006.AgevTerrAnnDecor_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrAnnDecor_1Column), value, Me.dt740_006.AgevTerrAnnDecor_1Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnRich_1() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrAnnRich_1Column), Me.dt740_006.AgevTerrAnnRich_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrAnnRich_1Column), value, Me.dt740_006.AgevTerrAnnRich_1Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrPr_1() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrPr_1Column), Me.dt740_006.AgevTerrPr_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrPr_1Column), value, Me.dt740_006.AgevTerrPr_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second group of five text fields. It mirrors the _1 group property for property, but
        ''' every accessor points at a _2 column.
        ''' </summary>
        Public Property AgevTerrTipo_2() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrTipo_2Column), Me.dt740_006.AgevTerrTipo_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrTipo_2Column), value, Me.dt740_006.AgevTerrTipo_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrStato_2() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrStato_2Column), Me.dt740_006.AgevTerrStato_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrStato_2Column), value, Me.dt740_006.AgevTerrStato_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnDecor_2() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrAnnDecor_2Column), Me.dt740_006.AgevTerrAnnDecor_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrAnnDecor_2Column), value, Me.dt740_006.AgevTerrAnnDecor_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnRich_2() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrAnnRich_2Column), Me.dt740_006.AgevTerrAnnRich_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrAnnRich_2Column), value, Me.dt740_006.AgevTerrAnnRich_2Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrPr_2() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrPr_2Column), Me.dt740_006.AgevTerrPr_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrPr_2Column), value, Me.dt740_006.AgevTerrPr_2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third and last group of five text fields. All accessors point at _3 columns, so the
        ''' three groups never share a cell.
        ''' </summary>
        Public Property AgevTerrTipo_3() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrTipo_3Column), Me.dt740_006.AgevTerrTipo_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrTipo_3Column), value, Me.dt740_006.AgevTerrTipo_3Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrStato_3() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrStato_3Column), Me.dt740_006.AgevTerrStato_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrStato_3Column), value, Me.dt740_006.AgevTerrStato_3Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnDecor_3() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrAnnDecor_3Column), Me.dt740_006.AgevTerrAnnDecor_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrAnnDecor_3Column), value, Me.dt740_006.AgevTerrAnnDecor_3Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrAnnRich_3() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrAnnRich_3Column), Me.dt740_006.AgevTerrAnnRich_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrAnnRich_3Column), value, Me.dt740_006.AgevTerrAnnRich_3Column.ColumnName)
            End Set
        End Property
        Public Property AgevTerrPr_3() As String
            Get
                Return GetFieldString(MyBase.Item(Me.dt740_006.AgevTerrPr_3Column), Me.dt740_006.AgevTerrPr_3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrPr_3Column), value, Me.dt740_006.AgevTerrPr_3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Total for the AgevTerr area, stored as a Long with the usual pair. The getter does not
        ''' derive this value from the text fields above; it only reads its own column.
        ''' </summary>
        Public Property AgevTerrTotReddito() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.AgevTerrTotRedditoColumn), Me.dt740_006.AgevTerrTotRedditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.AgevTerrTotRedditoColumn), value, Me.dt740_006.AgevTerrTotRedditoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag-taking read of the total. It follows the same GetFieldlong path as the other
        ''' amounts, so the flag has the same effect here as on them.
        ''' </summary>
        Public ReadOnly Property AgevTerrTotReddito(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.AgevTerrTotRedditoColumn), Me.dt740_006.AgevTerrTotRedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' First of three S-numbered amounts (S24, S25, S26). Each has a read/write property that
        ''' fixes the flag at False and a read-only overload that takes it from the caller.
        ''' </summary>
        Public Property RicProv_S24() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RicProv_S24Column), Me.dt740_006.RicProv_S24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.RicProv_S24Column), value, Me.dt740_006.RicProv_S24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicProv_S24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RicProv_S24Column), Me.dt740_006.RicProv_S24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S25 amount reads and writes RicProvAttIst_S25Column only. It is kept apart from S24
        ''' even though the two properties share their shape.
        ''' </summary>
        Public Property RicProvAttIst_S25() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RicProvAttIst_S25Column), Me.dt740_006.RicProvAttIst_S25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.RicProvAttIst_S25Column), value, Me.dt740_006.RicProvAttIst_S25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RicProvAttIst_S25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RicProvAttIst_S25Column), Me.dt740_006.RicProvAttIst_S25Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S26 amount, same pair structure. Its name does not make GetFieldlong treat the stored
        ''' value as negative; only the flag passed in can change the read.
        ''' </summary>
        Public Property SpeseCompNeg_S26() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.SpeseCompNeg_S26Column), Me.dt740_006.SpeseCompNeg_S26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.SpeseCompNeg_S26Column), value, Me.dt740_006.SpeseCompNeg_S26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SpeseCompNeg_S26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.SpeseCompNeg_S26Column), Me.dt740_006.SpeseCompNeg_S26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of four S-numbered amounts, S44 to S47. Each follows the same getter, setter and
        ''' overload layout against its own column.
        ''' </summary>
        Public Property RisAnteTrasf_S44() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisAnteTrasf_S44Column), Me.dt740_006.RisAnteTrasf_S44Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.RisAnteTrasf_S44Column), value, Me.dt740_006.RisAnteTrasf_S44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisAnteTrasf_S44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisAnteTrasf_S44Column), Me.dt740_006.RisAnteTrasf_S44Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S45 amount. The setter writes through SetField with the current cell, the new value and
        ''' the S45 column name.
        ''' </summary>
        Public Property RisDivCopPerd_S45() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisDivCopPerd_S45Column), Me.dt740_006.RisDivCopPerd_S45Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.RisDivCopPerd_S45Column), value, Me.dt740_006.RisDivCopPerd_S45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisDivCopPerd_S45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisDivCopPerd_S45Column), Me.dt740_006.RisDivCopPerd_S45Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S46 amount. Reads with no argument always pass False, so callers needing the other flag
        ''' value must use the overload below.
        ''' </summary>
        Public Property RisSenzaOrigine_S46() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisSenzaOrigine_S46Column), Me.dt740_006.RisSenzaOrigine_S46Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.RisSenzaOrigine_S46Column), value, Me.dt740_006.RisSenzaOrigine_S46Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisSenzaOrigine_S46(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisSenzaOrigine_S46Column), Me.dt740_006.RisSenzaOrigine_S46Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Last S-numbered amount, S47. It has the same shape as S44 to S46; a new amount added
        ''' here needs its own column on dt740_006 first, because every accessor references a column
        ''' property of that table.
        ''' </summary>
        Public Property RisConOrigine_S47() As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisConOrigine_S47Column), Me.dt740_006.RisConOrigine_S47Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(MyBase.Item(Me.dt740_006.RisConOrigine_S47Column), value, Me.dt740_006.RisConOrigine_S47Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisConOrigine_S47(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt740_006.RisConOrigine_S47Column), Me.dt740_006.RisConOrigine_S47Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The only Short column in the row. It goes through GetFieldShort, and no flag-taking
        ''' overload exists, so reads take just the cell and the column name.
        ''' </summary>
        Public Property NumModAccCeduto() As Short
            Get
                ' GetFieldShort receives the cell and the column name only. Conversion and any
                ' handling of a null cell into the Short result happen inside that helper.
                Return GetFieldShort(MyBase.Item(Me.dt740_006.NumModAccCedutoColumn), Me.dt740_006.NumModAccCedutoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Passes a Short to SetField along with the current cell and the column name, the
                ' same call shape the Long and String setters use.
                SetField(MyBase.Item(Me.dt740_006.NumModAccCedutoColumn), value, Me.dt740_006.NumModAccCedutoColumn.ColumnName)
            End Set
        End Property
    End Class
#End Region

End Class
