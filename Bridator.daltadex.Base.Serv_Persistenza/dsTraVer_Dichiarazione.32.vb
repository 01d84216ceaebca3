' Exposes columns of a data row as typed properties, and every accessor is a thin wrapper around
' inherited helpers. Getters read the cell through the row's indexer, using a column object taken
' from dtF24_014, and hand it with that column's name to GetFieldDec, GetFieldString or
' GetFieldShort. Setters pass the cell, the new value and the column name to SetField. Decimal
' columns come in pairs: a read/write property that always passes False as the last GetFieldDec
' argument, and a read-only overload that forwards the caller's bolNegative flag. The accessors
' hold no state of their own, so they can be called in any order; Option Strict Off lets implicit
' narrowing or late-bound conversions in these wrappers compile without explicit casts.
Option Strict Off
Option Explicit On

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_014Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read-only accessor that forwards the caller's bolNegative flag unchanged to GetFieldDec,
        ''' so whatever that flag changes is decided entirely in the base class; no setter exists
        ''' here, so assigning through CreENP2(x) will not compile.
        ''' </summary>
        Public ReadOnly Property CreENP2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The column object and its name both come from the same dtF24_014 column
                ' property, so renaming the column keeps the value lookup and the name passed for
                ' it in step.
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.CreENP2Column), Me.dtF24_014.CreENP2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Parameterless read/write form of TotaleM; a call written as TotaleM with no argument
        ''' binds here, while TotaleM(True) or TotaleM(False) binds to the read-only overload below.
        ''' </summary>
        Public Property TotaleM() As Decimal
            Get
                ' The literal False makes this getter issue exactly the same GetFieldDec call as
                ' TotaleM(False), so the two read paths can only differ when a caller passes True.
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleMColumn), Me.dtF24_014.TotaleMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the cell as read by the row indexer, the new value and the
                ' column name; if its first parameter is ByRef, VB copies the result back through
                ' Me(column) after the call, which is how a property argument can be updated.
                MyBase.SetField(Me(Me.dtF24_014.TotaleMColumn), Value, Me.dtF24_014.TotaleMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload with the flag; being ReadOnly, it can only be read, so every write to this
        ''' column still goes through the parameterless setter above.
        ''' </summary>
        Public ReadOnly Property TotaleM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleMColumn), Me.dtF24_014.TotaleMColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' TotaleN follows the same pair pattern as TotaleM, and nothing in these accessors links
        ''' the two totals to each other or to SaldoMN; each column is read and written on its own.
        ''' </summary>
        Public Property TotaleN() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleNColumn), Me.dtF24_014.TotaleNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.TotaleNColumn), Value, Me.dtF24_014.TotaleNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same forwarding of bolNegative as the other read-only decimal overloads.
        ''' </summary>
        Public ReadOnly Property TotaleN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.TotaleNColumn), Me.dtF24_014.TotaleNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' SegnoMN is stored as free text; its setter does not look at SaldoMN, so keeping this
        ''' sign field consistent with the stored balance is left to whoever writes the row.
        ''' </summary>
        Public Property SegnoMN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.SegnoMNColumn), Me.dtF24_014.SegnoMNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.SegnoMNColumn), Value, Me.dtF24_014.SegnoMNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing SaldoMN does not recompute it from TotaleM and TotaleN, and writing those totals
        ''' does not refresh it; callers must set it themselves.
        ''' </summary>
        Public Property SaldoMN() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.SaldoMNColumn), Me.dtF24_014.SaldoMNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.SaldoMNColumn), Value, Me.dtF24_014.SaldoMNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only view of SaldoMN with the caller's flag passed through to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property SaldoMN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.SaldoMNColumn), Me.dtF24_014.SaldoMNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler01 goes straight to SetField as given; no padding or length check happens in this
        ''' accessor.
        ''' </summary>
        Public Property Filler01() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.Filler01Column), Me.dtF24_014.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.Filler01Column), Value, Me.dtF24_014.Filler01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Saldo is a separate column from SaldoMN; neither accessor reads or updates the other.
        ''' </summary>
        Public Property Saldo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.SaldoColumn), Me.dtF24_014.SaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.SaldoColumn), Value, Me.dtF24_014.SaldoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing False here is equivalent to reading Saldo without an argument, since that getter
        ''' hard-codes False.
        ''' </summary>
        Public ReadOnly Property Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.SaldoColumn), Me.dtF24_014.SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Despite its name, this column is handled as text through GetFieldString and SetField,
        ''' not as a number.
        ''' </summary>
        Public Property Zero() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.ZeroColumn), Me.dtF24_014.ZeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.ZeroColumn), Value, Me.dtF24_014.ZeroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' GiaScar is plain text; any meaning of its values is interpreted outside this class.
        ''' </summary>
        Public Property GiaScar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.GiaScarColumn), Me.dtF24_014.GiaScarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.GiaScarColumn), Value, Me.dtF24_014.GiaScarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Cc is read and written as a string with no validation at this level.
        ''' </summary>
        Public Property Cc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.CcColumn), Me.dtF24_014.CcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.CcColumn), Value, Me.dtF24_014.CcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NumFornitura is kept as a string, so a value such as "007" keeps its leading zeros
        ''' through a write and read here.
        ''' </summary>
        Public Property NumFornitura() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.NumFornituraColumn), Me.dtF24_014.NumFornituraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.NumFornituraColumn), Value, Me.dtF24_014.NumFornituraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TipoTel is typed Short and read through GetFieldShort, so values set through this
        ''' property are limited to -32768 through 32767.
        ''' </summary>
        Public Property TipoTel() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_014.TipoTelColumn), Me.dtF24_014.TipoTelColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dtF24_014.TipoTelColumn), Value, Me.dtF24_014.TipoTelColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodCIN is read and written as text with no format check in this accessor.
        ''' </summary>
        Public Property CodCIN() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.CodCINColumn), Me.dtF24_014.CodCINColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.CodCINColumn), Value, Me.dtF24_014.CodCINColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVer is stored as a string; no date parsing or validation happens in this accessor.
        ''' </summary>
        Public Property DatVer() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.DatVerColumn), Me.dtF24_014.DatVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.DatVerColumn), Value, Me.dtF24_014.DatVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' KeyRagSoc is passed through unchanged in both directions.
        ''' </summary>
        Public Property KeyRagSoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.KeyRagSocColumn), Me.dtF24_014.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.KeyRagSocColumn), Value, Me.dtF24_014.KeyRagSocColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodiceFornitore is text, read through GetFieldString like the other string columns.
        ''' </summary>
        Public Property CodiceFornitore() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.CodiceFornitoreColumn), Me.dtF24_014.CodiceFornitoreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.CodiceFornitoreColumn), Value, Me.dtF24_014.CodiceFornitoreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVar, like DatVer, is kept as text rather than a time value.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.OraVarColumn), Me.dtF24_014.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.OraVarColumn), Value, Me.dtF24_014.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TipoMod is another Short column, sharing TipoTel's range and its GetFieldShort read
        ''' path.
        ''' </summary>
        Public Property TipoMod() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtF24_014.TipoModColumn), Me.dtF24_014.TipoModColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(Me.dtF24_014.TipoModColumn), Value, Me.dtF24_014.TipoModColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Start of the ACC1 group of columns (Ente, Prov, Trib, CidID, Mese, Anno, Deb); the ACC2
        ''' and ACC3 groups repeat the same names with a different suffix and map to their own
        ''' columns.
        ''' </summary>
        Public Property EnteACC1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.EnteACC1Column), Me.dtF24_014.EnteACC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.EnteACC1Column), Value, Me.dtF24_014.EnteACC1Column.ColumnName)
            End Set
        End Property
        Public Property ProvACC1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.ProvACC1Column), Me.dtF24_014.ProvACC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.ProvACC1Column), Value, Me.dtF24_014.ProvACC1Column.ColumnName)
            End Set
        End Property
        Public Property TribACC1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.TribACC1Column), Me.dtF24_014.TribACC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.TribACC1Column), Value, Me.dtF24_014.TribACC1Column.ColumnName)
            End Set
        End Property
        Public Property CidIDACC1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.CidIDACC1Column), Me.dtF24_014.CidIDACC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.CidIDACC1Column), Value, Me.dtF24_014.CidIDACC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' MeseACC1 and AnnoACC1 are strings, so a month such as "13" or a non-numeric year is not
        ''' rejected by these accessors.
        ''' </summary>
        Public Property MeseACC1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.MeseACC1Column), Me.dtF24_014.MeseACC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.MeseACC1Column), Value, Me.dtF24_014.MeseACC1Column.ColumnName)
            End Set
        End Property
        Public Property AnnoACC1() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.AnnoACC1Column), Me.dtF24_014.AnnoACC1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.AnnoACC1Column), Value, Me.dtF24_014.AnnoACC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DebACC1 is the decimal of the ACC1 group and so gets both the read/write form and the
        ''' read-only overload with bolNegative.
        ''' </summary>
        Public Property DebACC1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebACC1Column), Me.dtF24_014.DebACC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.DebACC1Column), Value, Me.dtF24_014.DebACC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards bolNegative for DebACC1 exactly as the other decimal overloads do for their
        ''' columns.
        ''' </summary>
        Public ReadOnly Property DebACC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebACC1Column), Me.dtF24_014.DebACC1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ACC2 mirrors ACC1 field for field, but every accessor here points at the ACC2 column
        ''' objects, so copying a property between groups requires changing both the column and the
        ''' name argument.
        ''' </summary>
        Public Property EnteACC2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.EnteACC2Column), Me.dtF24_014.EnteACC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.EnteACC2Column), Value, Me.dtF24_014.EnteACC2Column.ColumnName)
            End Set
        End Property
        Public Property ProvACC2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.ProvACC2Column), Me.dtF24_014.ProvACC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.ProvACC2Column), Value, Me.dtF24_014.ProvACC2Column.ColumnName)
            End Set
        End Property
        Public Property TribACC2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.TribACC2Column), Me.dtF24_014.TribACC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.TribACC2Column), Value, Me.dtF24_014.TribACC2Column.ColumnName)
            End Set
        End Property
        Public Property CidIDACC2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.CidIDACC2Column), Me.dtF24_014.CidIDACC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.CidIDACC2Column), Value, Me.dtF24_014.CidIDACC2Column.ColumnName)
            End Set
        End Property
        Public Property MeseACC2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.MeseACC2Column), Me.dtF24_014.MeseACC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.MeseACC2Column), Value, Me.dtF24_014.MeseACC2Column.ColumnName)
            End Set
        End Property
        Public Property AnnoACC2() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.AnnoACC2Column), Me.dtF24_014.AnnoACC2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.AnnoACC2Column), Value, Me.dtF24_014.AnnoACC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DebACC2 repeats the DebACC1 pair: False on the read/write getter, the caller's flag on
        ''' the overload.
        ''' </summary>
        Public Property DebACC2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebACC2Column), Me.dtF24_014.DebACC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dtF24_014.DebACC2Column), Value, Me.dtF24_014.DebACC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only counterpart of DebACC2 with the caller's bolNegative flag.
        ''' </summary>
        Public ReadOnly Property DebACC2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtF24_014.DebACC2Column), Me.dtF24_014.DebACC2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' EnteACC3 and ProvACC3 begin the ACC3 group with the same string handling as the first
        ''' two groups.
        ''' </summary>
        Public Property EnteACC3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.EnteACC3Column), Me.dtF24_014.EnteACC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.EnteACC3Column), Value, Me.dtF24_014.EnteACC3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ProvACC3 passes its value and the ProvACC3 column name to SetField, like every other
        ''' string setter here.
        ''' </summary>
        Public Property ProvACC3() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtF24_014.ProvACC3Column), Me.dtF24_014.ProvACC3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtF24_014.ProvACC3Column), Value, Me.dtF24_014.ProvACC3Column.ColumnName)
            End Set
        End Property
    End Class

End Class
