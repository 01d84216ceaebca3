' Gives typed read and write access to the cells of one row in the dataset's dtF24_052 table, with
' one property per column. Each getter reads the raw cell through the row indexer and passes it,
' along with the column name, to a base-class helper chosen by type: GetFieldString, GetFieldDec
' or GetFieldShort. Each setter reads the current cell value the same way and hands it, the new
' value and the column name to the generic SetField(Of T). The six Decimal columns have a second,
' read-only overload that takes a Boolean and forwards it to GetFieldDec; the plain getter fixes
' that argument at False. No state exists outside the row's own cells, so properties can be read
' or set in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _F24_052Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each accessor names its column twice: once for the indexer lookup and once for the name
        ''' argument. Both must point at the same column, so a rename has to change the two
        ''' together. Every String property in this class follows this get/set shape, so any change
        ''' to the signature of GetFieldString or SetField(Of String) touches all of them.
        ''' </summary>
        Public Property CodAbi() As String
            Get
                ' The indexer runs before GetFieldString is entered. On a row in the Deleted
                ' state, the indexer throws when it reads the default version, before the base
                ' helper can handle the value.
                Return MyBase.GetFieldString(Me(dtF24_052.CodAbiColumn), dtF24_052.CodAbiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter reads the current cell through the indexer and passes that value, not
                ' the column itself, together with the new value and the column name.
                MyBase.SetField(Of String)(Me(dtF24_052.CodAbiColumn), value, dtF24_052.CodAbiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same get/set shape as CodAbi, against its own column. Setting one of the two does not
        ''' change the other.
        ''' </summary>
        Public Property CodCab() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodCabColumn), dtF24_052.CodCabColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodCabColumn), value, dtF24_052.CodCabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter passes False as the third argument to GetFieldDec. Callers
        ''' needing the other setting use the read-only overload with the same name.
        ''' </summary>
        Public Property Tot_ImpDeb() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_ImpDebColumn), dtF24_052.Tot_ImpDebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Only the read-write property has a setter. Writes to this column always go
                ' through SetField(Of Decimal), whichever getter is used to read it back.
                MyBase.SetField(Of Decimal)(Me(dtF24_052.Tot_ImpDebColumn), value, dtF24_052.Tot_ImpDebColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks between the two members by argument count. Tot_ImpDeb with no argument binds to
        ''' the read-write property, and Tot_ImpDeb(True) binds here. Tot_ImpDeb(False) makes
        ''' exactly the same GetFieldDec call as the plain getter.
        ''' </summary>
        Public ReadOnly Property Tot_ImpDeb(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_ImpDebColumn), dtF24_052.Tot_ImpDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pattern as Tot_ImpDeb: the plain read fixes the flag at False, and the
        ''' write goes through SetField(Of Decimal).
        ''' </summary>
        Public Property Tot_CreUti() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_CreUtiColumn), dtF24_052.Tot_CreUtiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dtF24_052.Tot_CreUtiColumn), value, dtF24_052.Tot_CreUtiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag unchanged. Passing False gives the same result as the
        ''' parameterless Tot_CreUti.
        ''' </summary>
        Public ReadOnly Property Tot_CreUti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_CreUtiColumn), dtF24_052.Tot_CreUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal read and write pair as the other totals, bound to its own column.
        ''' </summary>
        Public Property Tot_ImpVer() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_ImpVerColumn), dtF24_052.Tot_ImpVerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dtF24_052.Tot_ImpVerColumn), value, dtF24_052.Tot_ImpVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag-taking overload for this column. It has no setter, so assigning through it does not
        ''' compile.
        ''' </summary>
        Public ReadOnly Property Tot_ImpVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_ImpVerColumn), dtF24_052.Tot_ImpVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal pattern. The column is read and written independently of the other totals,
        ''' and no setter here recomputes or checks any other total.
        ''' </summary>
        Public Property Tot_ImpMag() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_ImpMagColumn), dtF24_052.Tot_ImpMagColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dtF24_052.Tot_ImpMagColumn), value, dtF24_052.Tot_ImpMagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative as given. This is the only member through which a caller can read
        ''' this column with the flag set to True.
        ''' </summary>
        Public ReadOnly Property Tot_ImpMag(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_ImpMagColumn), dtF24_052.Tot_ImpMagColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Holds its own stored value. Nothing in this class derives it from the other Tot_
        ''' columns, so whoever fills the row keeps any relation between them.
        ''' </summary>
        Public Property Tot_TotVer() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_TotVerColumn), dtF24_052.Tot_TotVerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dtF24_052.Tot_TotVerColumn), value, dtF24_052.Tot_TotVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for Tot_TotVer, with the same argument forwarding as the other
        ''' five Decimal overloads.
        ''' </summary>
        Public ReadOnly Property Tot_TotVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_TotVerColumn), dtF24_052.Tot_TotVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Decimal read and write pair, bound to the Tot_Rata column.
        ''' </summary>
        Public Property Tot_Rata() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_RataColumn), dtF24_052.Tot_RataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Of Decimal)(Me(dtF24_052.Tot_RataColumn), value, dtF24_052.Tot_RataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the six flag-taking Decimal overloads. Adding a new Decimal column in the same
        ''' style means adding both members.
        ''' </summary>
        Public ReadOnly Property Tot_Rata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtF24_052.Tot_RataColumn), dtF24_052.Tot_RataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads go through GetFieldShort and writes through SetField(Of Short). Under Option
        ''' Strict Off, an Integer is narrowed to Short implicitly: assigning 40000 throws
        ''' OverflowException during the conversion, before the setter body runs, because Short ends
        ''' at 32767.
        ''' </summary>
        Public Property NumRata() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtF24_052.NumRataColumn), dtF24_052.NumRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me(dtF24_052.NumRataColumn), value, dtF24_052.NumRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored and returned as text. No date parsing or format check happens in this accessor,
        ''' so any rule on the text's layout is up to the code that fills the column.
        ''' </summary>
        Public Property DataVer() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.DataVerColumn), dtF24_052.DataVerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.DataVerColumn), value, dtF24_052.DataVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A Short column separate from NumRata. Setting either one leaves the other unchanged.
        ''' </summary>
        Public Property NumRataUnico() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtF24_052.NumRataUnicoColumn), dtF24_052.NumRataUnicoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me(dtF24_052.NumRataUnicoColumn), value, dtF24_052.NumRataUnicoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain String pass-through for the Cc column.
        ''' </summary>
        Public Property Cc() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CcColumn), dtF24_052.CcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CcColumn), value, dtF24_052.CcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through. Nothing here checks it against CodAbi, CodCab or Cc.
        ''' </summary>
        Public Property CodCIN() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodCINColumn), dtF24_052.CodCINColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodCINColumn), value, dtF24_052.CodCINColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort. This accessor applies no range beyond what
        ''' Short itself allows.
        ''' </summary>
        Public Property TipoCons() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtF24_052.TipoConsColumn), dtF24_052.TipoConsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me(dtF24_052.TipoConsColumn), value, dtF24_052.TipoConsColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through for the CodiceFornitore column.
        ''' </summary>
        Public Property CodiceFornitore() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodiceFornitoreColumn), dtF24_052.CodiceFornitoreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodiceFornitoreColumn), value, dtF24_052.CodiceFornitoreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column with the same narrowing behaviour as NumRata when given wider integer
        ''' values.
        ''' </summary>
        Public Property TipoMod() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtF24_052.TipoModColumn), dtF24_052.TipoModColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me(dtF24_052.TipoModColumn), value, dtF24_052.TipoModColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A column separate from CodAbi. Writing AbiRif does not copy the value into CodAbi or
        ''' read it from there.
        ''' </summary>
        Public Property AbiRif() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.AbiRifColumn), dtF24_052.AbiRifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.AbiRifColumn), value, dtF24_052.AbiRifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A column separate from CodCab, and the counterpart of AbiRif in the same way.
        ''' </summary>
        Public Property CabRif() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CabRifColumn), dtF24_052.CabRifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CabRifColumn), value, dtF24_052.CabRifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through for CodSia.
        ''' </summary>
        Public Property CodSia() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodSiaColumn), dtF24_052.CodSiaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodSiaColumn), value, dtF24_052.CodSiaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of CodSia. No setter in this class keeps the two aligned.
        ''' </summary>
        Public Property CodSiaVeic() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodSiaVeicColumn), dtF24_052.CodSiaVeicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodSiaVeicColumn), value, dtF24_052.CodSiaVeicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String rather than Boolean, so any flag meaning is carried as text and
        ''' interpreted outside this class.
        ''' </summary>
        Public Property EseguitoRavv() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.EseguitoRavvColumn), dtF24_052.EseguitoRavvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.EseguitoRavvColumn), value, dtF24_052.EseguitoRavvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through for the Banca column.
        ''' </summary>
        Public Property Banca() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.BancaColumn), dtF24_052.BancaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.BancaColumn), value, dtF24_052.BancaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through for the Agenzia column.
        ''' </summary>
        Public Property Agenzia() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.AgenziaColumn), dtF24_052.AgenziaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.AgenziaColumn), value, dtF24_052.AgenziaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through for the Prov column.
        ''' </summary>
        Public Property Prov() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.ProvColumn), dtF24_052.ProvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.ProvColumn), value, dtF24_052.ProvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through. This class does not combine it with any other column.
        ''' </summary>
        Public Property PaeseIBAN() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.PaeseIBANColumn), dtF24_052.PaeseIBANColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.PaeseIBANColumn), value, dtF24_052.PaeseIBANColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through for CodCont.
        ''' </summary>
        Public Property CodCont() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodContColumn), dtF24_052.CodContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodContColumn), value, dtF24_052.CodContColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, like EseguitoRavv, so its values are text that this accessor does not
        ''' interpret.
        ''' </summary>
        Public Property TrasParFat() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.TrasParFatColumn), dtF24_052.TrasParFatColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.TrasParFatColumn), value, dtF24_052.TrasParFatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column. Nothing here links it to NumRata or Tot_Rata.
        ''' </summary>
        Public Property RataGenerata() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.RataGenerataColumn), dtF24_052.RataGenerataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.RataGenerataColumn), value, dtF24_052.RataGenerataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column read and written with the same helpers as EseguitoRavv, but against its
        ''' own column.
        ''' </summary>
        Public Property DebitoRavv() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.DebitoRavvColumn), dtF24_052.DebitoRavvColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.DebitoRavvColumn), value, dtF24_052.DebitoRavvColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through for DaVerOrig.
        ''' </summary>
        Public Property DaVerOrig() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.DaVerOrigColumn), dtF24_052.DaVerOrigColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.DaVerOrigColumn), value, dtF24_052.DaVerOrigColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String pass-through. No format or length check is made here.
        ''' </summary>
        Public Property CodFisCoob() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodFisCoobColumn), dtF24_052.CodFisCoobColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodFisCoobColumn), value, dtF24_052.CodFisCoobColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short column using the same GetFieldShort and SetField(Of Short) pair as NumRata.
        ''' </summary>
        Public Property CodIdCood() As Short
            Get
                Return MyBase.GetFieldShort(Me(dtF24_052.CodIdCoodColumn), dtF24_052.CodIdCoodColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Of Short)(Me(dtF24_052.CodIdCoodColumn), value, dtF24_052.CodIdCoodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A column separate from CodCab. Setting this one leaves CodCab unchanged.
        ''' </summary>
        Public Property CodCabAdd() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_052.CodCabAddColumn), dtF24_052.CodCabAddColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtF24_052.CodCabAddColumn), value, dtF24_052.CodCabAddColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
