Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Each property maps to exactly one column of the table and adds no logic beyond the
        ''' helper calls. A new column needs both its Column member on the table and a property here
        ''' built from the same two calls.
        ''' </summary>
        Public Property ProNas() As String
            Get
                ' Every property follows this pattern: the current cell value goes to the base
                ' helper together with the column's name. The getter and setter of one property
                ' must name the same column. A mismatch would read one field and write another
                ' with no compile error, since all column objects share one type. Reading any
                ' property of a deleted row fails in ADO.NET, because the indexer asks for the
                ' current version.
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.ProNasColumn), Me.dtIVA_001.ProNasColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter passes the cell's current value along with the new one. The write
                ' itself, and any handling of Nothing, happens only inside SetField, so this row
                ' adds no check of its own on what is stored.
                MyBase.SetField(Me(Me.dtIVA_001.ProNasColumn), Value, Me.dtIVA_001.ProNasColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' RagSoc gets no length or format check in this property. Whatever text the caller assigns
        ''' goes to SetField unchanged, together with the cell's current value.
        ''' </summary>
        Public Property RagSoc() As String
            Get
                ' The column member is read twice here, once to index the cell and once for its
                ' name. Edit both expressions together, or the helper gets a value from one column
                ' under the name of another.
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.RagSocColumn), Me.dtIVA_001.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The first argument, Me(...), reads the existing cell before SetField is entered.
                ' On a deleted row the setter therefore fails at that read, and SetField never
                ' runs.
                MyBase.SetField(Me(Me.dtIVA_001.RagSocColumn), Value, Me.dtIVA_001.RagSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Short type appears in the getter's helper and in the setter's value type. Changing
        ''' this property to another type means changing both, or the getter and setter disagree.
        ''' </summary>
        Public Property Natura() As Short
            Get
                ' Natura is one of only two Short columns; the other is CodCar. Values are limited
                ' to -32768 through 32767. How an empty cell turns into a Short is decided by
                ' GetFieldShort, not here.
                Return MyBase.GetFieldShort(Me(Me.dtIVA_001.NaturaColumn), Me.dtIVA_001.NaturaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is already a Short when it arrives. A caller holding an Integer such as
                ' 40000 fails in its own conversion to Short, under Visual Basic's default
                ' overflow checking, before this setter is reached.
                MyBase.SetField(Me(Me.dtIVA_001.NaturaColumn), Value, Me.dtIVA_001.NaturaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IndFis belongs to a group of five Fis properties: IndFis, CapFis, CodComFis, ComFis and
        ''' ProFis. A second group ending in For uses the same five stems, and all ten map to
        ''' separate columns.
        ''' </summary>
        Public Property IndFis() As String
            Get
                ' The raw cell passed here may be DBNull.Value when the column allows nulls.
                ' Turning it into a String happens entirely inside GetFieldString.
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.IndFisColumn), Me.dtIVA_001.IndFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.IndFisColumn), Value, Me.dtIVA_001.IndFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is held as a string, like the other code columns, so leading zeros survive a round
        ''' trip; a numeric column would drop them.
        ''' </summary>
        Public Property CapFis() As String
            Get
                ' This property adds no padding or trimming of its own. The text returned is
                ' exactly what GetFieldString yields for the cell.
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CapFisColumn), Me.dtIVA_001.CapFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Every setter in this row passes its arguments in the same order: current cell
                ' value, new value, column name. A new property should keep that order.
                MyBase.SetField(Me(Me.dtIVA_001.CapFisColumn), Value, Me.dtIVA_001.CapFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComFis and ComFis are two columns. Setting one leaves the other as it was, so a
        ''' caller changing both must assign both.
        ''' </summary>
        Public Property CodComFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CodComFisColumn), Me.dtIVA_001.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.CodComFisColumn), Value, Me.dtIVA_001.CodComFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ComFis sits between CodComFis and ProFis in the Fis group but is stored and read on its
        ''' own, with no link to either.
        ''' </summary>
        Public Property ComFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.ComFisColumn), Me.dtIVA_001.ComFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.ComFisColumn), Value, Me.dtIVA_001.ComFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProFis shares its stem with ProFor, ProNas and ProNasD. Each stem-and-suffix combination
        ''' is its own column on dtIVA_001.
        ''' </summary>
        Public Property ProFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.ProFisColumn), Me.dtIVA_001.ProFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.ProFisColumn), Value, Me.dtIVA_001.ProFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComFor begins the For group. Making a For property by copying a Fis one needs the
        ''' suffix changed in the property name and in all four column references: two in the getter
        ''' and two in the setter.
        ''' </summary>
        Public Property CodComFor() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CodComForColumn), Me.dtIVA_001.CodComForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This setter writes only CodComFor. ComFor is not updated from it.
                MyBase.SetField(Me(Me.dtIVA_001.CodComForColumn), Value, Me.dtIVA_001.CodComForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ComFor follows the same string pattern as ComFis. The two are never copied into each
        ''' other by this row.
        ''' </summary>
        Public Property ComFor() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.ComForColumn), Me.dtIVA_001.ComForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.ComForColumn), Value, Me.dtIVA_001.ComForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProFor is read and written like ProFis, through the string helper, with its own column.
        ''' </summary>
        Public Property ProFor() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.ProForColumn), Me.dtIVA_001.ProForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.ProForColumn), Value, Me.dtIVA_001.ProForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IndFor mirrors IndFis in the For group. Neither property checks the other.
        ''' </summary>
        Public Property IndFor() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.IndForColumn), Me.dtIVA_001.IndForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.IndForColumn), Value, Me.dtIVA_001.IndForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CapFor is text, like CapFis, so the leading-zero behaviour described for CapFis applies
        ''' here too.
        ''' </summary>
        Public Property CapFor() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CapForColumn), Me.dtIVA_001.CapForColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.CapForColumn), Value, Me.dtIVA_001.CapForColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Phone numbers stay strings for the same reason: leading zeros and any separators are
        ''' kept exactly as written.
        ''' </summary>
        Public Property Telefono() As String
            Get
                ' TelefonoD, further down, is a different column. The two names differ only by the
                ' trailing D, so a swap would still compile.
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.TelefonoColumn), Me.dtIVA_001.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This setter does no normalising. Two spellings of one number, such as "06 123"
                ' and "06123", stay distinct unless SetField changes them.
                MyBase.SetField(Me(Me.dtIVA_001.TelefonoColumn), Value, Me.dtIVA_001.TelefonoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fax uses the same string handling as Telefono. Nothing in this row links the two
        ''' columns.
        ''' </summary>
        Public Property Fax() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.FaxColumn), Me.dtIVA_001.FaxColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.FaxColumn), Value, Me.dtIVA_001.FaxColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column and the other date columns are kept as strings. This row never parses them,
        ''' so their text format is whatever the writer supplies. Comparing two of them as strings
        ''' orders them by date only if every writer uses one fixed layout with the year first.
        ''' </summary>
        Public Property DataCes() As String
            Get
                ' No date parsing is attempted, so no parse error can come from this getter. Empty
                ' or malformed text comes back however GetFieldString returns it.
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.DataCesColumn), Me.dtIVA_001.DataCesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Since nothing is parsed here, any text, including one that names no real day,
                ' reaches SetField without an error from this property.
                MyBase.SetField(Me(Me.dtIVA_001.DataCesColumn), Value, Me.dtIVA_001.DataCesColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAnaD starts the properties whose names end in D. The suffix is part of the column, so
        ''' ProNasD and ProNas, or TelefonoD and Telefono, are unrelated cells.
        ''' </summary>
        Public Property CodAnaD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CodAnaDColumn), Me.dtIVA_001.CodAnaDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.CodAnaDColumn), Value, Me.dtIVA_001.CodAnaDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarCarD and OraVarCarD hold a date and a time as two separate strings. This row never
        ''' joins them, so ordering two rows by that moment means comparing the date first and then
        ''' the time.
        ''' </summary>
        Public Property DatVarCarD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.DatVarCarDColumn), Me.dtIVA_001.DatVarCarDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writing only the date of the pair leaves OraVarCarD as it was. A caller
                ' recording a new moment has to set both properties.
                MyBase.SetField(Me(Me.dtIVA_001.DatVarCarDColumn), Value, Me.dtIVA_001.DatVarCarDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVarCarD is text, with no check on its layout, like the date columns.
        ''' </summary>
        Public Property OraVarCarD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.OraVarCarDColumn), Me.dtIVA_001.OraVarCarDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.OraVarCarDColumn), Value, Me.dtIVA_001.OraVarCarDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVarAnaD and OraVarAnaD form a second date-and-time pair shaped like the Car pair. The
        ''' two pairs are independent, and setting one leaves the other unchanged.
        ''' </summary>
        Public Property DatVarAnaD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.DatVarAnaDColumn), Me.dtIVA_001.DatVarAnaDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' As with the Car pair, updating this date does not touch OraVarAnaD.
                MyBase.SetField(Me(Me.dtIVA_001.DatVarAnaDColumn), Value, Me.dtIVA_001.DatVarAnaDColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.OraVarAnaDColumn), Me.dtIVA_001.OraVarAnaDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.OraVarAnaDColumn), Value, Me.dtIVA_001.OraVarAnaDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFisD and CodFisSoc are distinct string columns. This row neither compares them nor
        ''' copies one into the other.
        ''' </summary>
        Public Property CodFisD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CodFisDColumn), Me.dtIVA_001.CodFisDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.CodFisDColumn), Value, Me.dtIVA_001.CodFisDColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisSoc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CodFisSocColumn), Me.dtIVA_001.CodFisSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.CodFisSocColumn), Value, Me.dtIVA_001.CodFisSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property returns a Short, which cannot be Nothing, so an empty cell must come back
        ''' as some number chosen by GetFieldShort. Through this property, callers cannot tell that
        ''' number apart from a stored value equal to it.
        ''' </summary>
        Public Property CodCar() As Short
            Get
                ' This goes through the same Short helper as Natura, so the same range and
                ' empty-cell handling apply.
                Return MyBase.GetFieldShort(Me(Me.dtIVA_001.CodCarColumn), Me.dtIVA_001.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Short is a value type, so assigning Nothing to CodCar passes 0 here. There is no
                ' way to clear the cell through this setter.
                MyBase.SetField(Me(Me.dtIVA_001.CodCarColumn), Value, Me.dtIVA_001.CodCarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Art74b is a plain string column with no check in this row on which values are allowed.
        ''' </summary>
        Public Property Art74b() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.Art74bColumn), Me.dtIVA_001.Art74bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.Art74bColumn), Value, Me.dtIVA_001.Art74bColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatIniProc and DatFinProc are set independently. This row does not check that one comes
        ''' before the other.
        ''' </summary>
        Public Property DatIniProc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.DatIniProcColumn), Me.dtIVA_001.DatIniProcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.DatIniProcColumn), Value, Me.dtIVA_001.DatIniProcColumn.ColumnName)
            End Set
        End Property

        Public Property DatFinProc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.DatFinProcColumn), Me.dtIVA_001.DatFinProcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' An end text earlier than the start text is accepted, because the setter never
                ' looks at DatIniProc.
                MyBase.SetField(Me(Me.dtIVA_001.DatFinProcColumn), Value, Me.dtIVA_001.DatFinProcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NoTerm is stored as a string, with no length or content check in this property.
        ''' </summary>
        Public Property NoTerm() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.NoTermColumn), Me.dtIVA_001.NoTermColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.NoTermColumn), Value, Me.dtIVA_001.NoTermColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CognomeD and NomeD are two columns. This row offers no property that combines them.
        ''' </summary>
        Public Property CognomeD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CognomeDColumn), Me.dtIVA_001.CognomeDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.CognomeDColumn), Value, Me.dtIVA_001.CognomeDColumn.ColumnName)
            End Set
        End Property

        Public Property NomeD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.NomeDColumn), Me.dtIVA_001.NomeDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.NomeDColumn), Value, Me.dtIVA_001.NomeDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The String type puts no limit on the length of SessoD or on which values it takes. Any
        ''' text goes through to SetField.
        ''' </summary>
        Public Property SessoD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.SessoDColumn), Me.dtIVA_001.SessoDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.SessoDColumn), Value, Me.dtIVA_001.SessoDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatNasD is date text, like DataCes, so the same ordering remark applies to it.
        ''' </summary>
        Public Property DatNasD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.DatNasDColumn), Me.dtIVA_001.DatNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.DatNasDColumn), Value, Me.dtIVA_001.DatNasDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodComNasD, ComNasD and ProNasD form a third group with the CodCom, Com and Pro stems,
        ''' marked by Nas and the D suffix.
        ''' </summary>
        Public Property CodComNasD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CodComNasDColumn), Me.dtIVA_001.CodComNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.CodComNasDColumn), Value, Me.dtIVA_001.CodComNasDColumn.ColumnName)
            End Set
        End Property

        Public Property ComNasD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.ComNasDColumn), Me.dtIVA_001.ComNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.ComNasDColumn), Value, Me.dtIVA_001.ComNasDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProNasD differs from ProNas, the first property of the row, only by the trailing D.
        ''' Using one column in place of the other compiles and runs without error.
        ''' </summary>
        Public Property ProNasD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.ProNasDColumn), Me.dtIVA_001.ProNasDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.ProNasDColumn), Value, Me.dtIVA_001.ProNasDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TelefonoD is the D counterpart of Telefono and is handled as text in the same way.
        ''' </summary>
        Public Property TelefonoD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.TelefonoDColumn), Me.dtIVA_001.TelefonoDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dtIVA_001.TelefonoDColumn), Value, Me.dtIVA_001.TelefonoDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodEstD is the last property. A column added after it follows the same getter-and-setter
        ''' pattern with its own Column member.
        ''' </summary>
        Public Property CodEstD() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_001.CodEstDColumn), Me.dtIVA_001.CodEstDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A setter returns nothing, so a failed write can only show up as an exception,
                ' from SetField or from the cell read just before it.
                MyBase.SetField(Me(Me.dtIVA_001.CodEstDColumn), Value, Me.dtIVA_001.CodEstDColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
