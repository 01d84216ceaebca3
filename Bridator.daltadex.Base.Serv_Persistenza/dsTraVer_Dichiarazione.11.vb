' Typed accessors for the columns of one row of the F24_003 table in the dsTraVer_Dichiarazione
' dataset. Each getter reads the raw cell through the row indexer and hands it, with the column
' name, to a typed reader inherited from DataRowBase: GetFieldDec, GetFieldShort or
' GetFieldString. Each setter passes the current cell content, the new value and the column name
' to SetField. Most Decimal columns also get a read-only overload that forwards a caller-supplied
' Boolean where the plain getter passes False. The row keeps no state of its own beyond its cells,
' so a value written through a setter is read back from the same cell.
Option Strict Off
Option Explicit On


Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The plain getter is equivalent to E_CreUtiUni(False). Because the overload reads the
        ''' same column, the pair always stays in agreement on the stored cell; only the flag handed
        ''' to GetFieldDec differs.
        ''' </summary>
        Public Property E_CreUtiUni() As Decimal
            Get
                ' The same column object is referenced twice, once to index the cell and once for
                ' its ColumnName. When copying this pattern for another column, change both
                ' references together, or the value is read from one column while being reported
                ' under another's name.
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiUniColumn), dtF24_003.E_CreUtiUniColumn.ColumnName, False)
            End Get
            Set
                ' The first argument is the cell's current content as returned by the indexer, not
                ' the column itself, so SetField receives old value, new value and column name in
                ' that order.
                Me.SetField(Me(dtF24_003.E_CreUtiUniColumn), value, dtF24_003.E_CreUtiUniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB selects this overload by argument count, so E_CreUtiUni(True) reaches this getter and
        ''' E_CreUtiUni reaches the one above. It is ReadOnly: assignments must use the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property E_CreUtiUni(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed through unchanged. What it alters in the returned Decimal
                ' is decided entirely inside GetFieldDec.
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiUniColumn), dtF24_003.E_CreUtiUniColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short columns are read through GetFieldShort, which takes no Boolean argument, so there
        ''' is no flag overload for this property or for FlagUni and TrasProc.
        ''' </summary>
        Public Property Tipo_Cre() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_003.Tipo_CreColumn), dtF24_003.Tipo_CreColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off, a caller may assign an Integer or a String here and VB
                ' converts it implicitly to Short before the setter runs. A value outside the
                ' Short range, such as 40000, fails at that conversion, before SetField is
                ' reached.
                Me.SetField(Me(dtF24_003.Tipo_CreColumn), value, dtF24_003.Tipo_CreColumn.ColumnName)
            End Set
        End Property
        Public Property FlagUni() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_003.FlagUniColumn), dtF24_003.FlagUniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.FlagUniColumn), value, dtF24_003.FlagUniColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String columns follow the same two-call pattern through GetFieldString and have no
        ''' overload. Any padding, trimming or empty-value handling belongs to the base reader, not
        ''' to this property.
        ''' </summary>
        Public Property MMIns() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.MMInsColumn), dtF24_003.MMInsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.MMInsColumn), value, dtF24_003.MMInsColumn.ColumnName)
            End Set
        End Property
        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.CodComColumn), dtF24_003.CodComColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.CodComColumn), value, dtF24_003.CodComColumn.ColumnName)
            End Set
        End Property
        Public Property UtilIci() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.UtilIciColumn), dtF24_003.UtilIciColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.UtilIciColumn), value, dtF24_003.UtilIciColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is a separate column from E_CreUtiUni and E_CreUtiUniNo. The near-identical names
        ''' make it easy to wire a getter and setter pair to the wrong dtF24_003 column member.
        ''' </summary>
        Public Property E_CreUtiNoChiusi() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiNoChiusiColumn), dtF24_003.E_CreUtiNoChiusiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_003.E_CreUtiNoChiusiColumn), value, dtF24_003.E_CreUtiNoChiusiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload mirrors the pattern at E_CreUtiUni(bolNegative). It reads the
        ''' E_CreUtiNoChiusi column with the caller's flag.
        ''' </summary>
        Public ReadOnly Property E_CreUtiNoChiusi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiNoChiusiColumn), dtF24_003.E_CreUtiNoChiusiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E_CreUtiUniNo has its own column and its own flag overload. Writing E_CreUtiUni does not
        ''' change this value.
        ''' </summary>
        Public Property E_CreUtiUniNo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiUniNoColumn), dtF24_003.E_CreUtiUniNoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_003.E_CreUtiUniNoColumn), value, dtF24_003.E_CreUtiUniNoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_CreUtiUniNo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiUniNoColumn), dtF24_003.E_CreUtiUniNoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' OraVar is stored and returned as a String. Callers must format and parse any time-like
        ''' content themselves.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.OraVarColumn), dtF24_003.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.OraVarColumn), value, dtF24_003.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property CodComAdd() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.CodComAddColumn), dtF24_003.CodComAddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.CodComAddColumn), value, dtF24_003.CodComAddColumn.ColumnName)
            End Set
        End Property
        Public Property E_CreUtiRav() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiRavColumn), dtF24_003.E_CreUtiRavColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_003.E_CreUtiRavColumn), value, dtF24_003.E_CreUtiRavColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_CreUtiRav(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiRavColumn), dtF24_003.E_CreUtiRavColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal pair for E_CrePreUtiMan. The setter writes the raw Decimal, and the overload
        ''' only affects how the value is read back.
        ''' </summary>
        Public Property E_CrePreUtiMan() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CrePreUtiManColumn), dtF24_003.E_CrePreUtiManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_003.E_CrePreUtiManColumn), value, dtF24_003.E_CrePreUtiManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_CrePreUtiMan(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CrePreUtiManColumn), dtF24_003.E_CrePreUtiManColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BloccaUtCre() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.BloccaUtCreColumn), dtF24_003.BloccaUtCreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.BloccaUtCreColumn), value, dtF24_003.BloccaUtCreColumn.ColumnName)
            End Set
        End Property
        Public Property StornaCreTmp() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.StornaCreTmpColumn), dtF24_003.StornaCreTmpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.StornaCreTmpColumn), value, dtF24_003.StornaCreTmpColumn.ColumnName)
            End Set
        End Property
        Public Property ModIniUt() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.ModIniUtColumn), dtF24_003.ModIniUtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.ModIniUtColumn), value, dtF24_003.ModIniUtColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatPresIVA is typed as String rather than Date. Comparisons on it are string comparisons
        ''' unless the caller converts the value first.
        ''' </summary>
        Public Property DatPresIVA() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.DatPresIVAColumn), dtF24_003.DatPresIVAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.DatPresIVAColumn), value, dtF24_003.DatPresIVAColumn.ColumnName)
            End Set
        End Property
        Public Property VisConf() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.VisConfColumn), dtF24_003.VisConfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.VisConfColumn), value, dtF24_003.VisConfColumn.ColumnName)
            End Set
        End Property
        Public Property UnicoCI() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.UnicoCIColumn), dtF24_003.UnicoCIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.UnicoCIColumn), value, dtF24_003.UnicoCIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TrasProc is a Short column, while the neighbouring TrasProcAnno is a String. Assigning
        ''' across the two relies on the implicit conversions that Option Strict Off allows.
        ''' </summary>
        Public Property TrasProc() As Short
            Get
                Return Me.GetFieldShort(Me(dtF24_003.TrasProcColumn), dtF24_003.TrasProcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.TrasProcColumn), value, dtF24_003.TrasProcColumn.ColumnName)
            End Set
        End Property
        Public Property TrasArc() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.TrasArcColumn), dtF24_003.TrasArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.TrasArcColumn), value, dtF24_003.TrasArcColumn.ColumnName)
            End Set
        End Property
        Public Property TrasDicOld() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.TrasDicOldColumn), dtF24_003.TrasDicOldColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.TrasDicOldColumn), value, dtF24_003.TrasDicOldColumn.ColumnName)
            End Set
        End Property
        Public Property TrasProcAnno() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.TrasProcAnnoColumn), dtF24_003.TrasProcAnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.TrasProcAnnoColumn), value, dtF24_003.TrasProcAnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' SedeTAAEnp, Regione, SedeInps, SedeInail and TrasCI are all plain String accessors. They
        ''' differ only in the dtF24_003 column they address.
        ''' </summary>
        Public Property SedeTAAEnp() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.SedeTAAEnpColumn), dtF24_003.SedeTAAEnpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.SedeTAAEnpColumn), value, dtF24_003.SedeTAAEnpColumn.ColumnName)
            End Set
        End Property
        Public Property Regione() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.RegioneColumn), dtF24_003.RegioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.RegioneColumn), value, dtF24_003.RegioneColumn.ColumnName)
            End Set
        End Property
        Public Property SedeInps() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.SedeInpsColumn), dtF24_003.SedeInpsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.SedeInpsColumn), value, dtF24_003.SedeInpsColumn.ColumnName)
            End Set
        End Property
        Public Property SedeInail() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.SedeInailColumn), dtF24_003.SedeInailColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.SedeInailColumn), value, dtF24_003.SedeInailColumn.ColumnName)
            End Set
        End Property
        Public Property TrasCI() As String
            Get
                Return Me.GetFieldString(Me(dtF24_003.TrasCIColumn), dtF24_003.TrasCIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dtF24_003.TrasCIColumn), value, dtF24_003.TrasCIColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal pair for E_CreUtiStor, built the same way as the other credit columns above.
        ''' </summary>
        Public Property E_CreUtiStor() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiStorColumn), dtF24_003.E_CreUtiStorColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_003.E_CreUtiStorColumn), value, dtF24_003.E_CreUtiStorColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E_CreUtiStor(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_CreUtiStorColumn), dtF24_003.E_CreUtiStorColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler009 and Filler010 follow the full Decimal pattern, including the flag overload, so
        ''' they can be read with either sign setting like any other amount.
        ''' </summary>
        Public Property Filler009() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.Filler009Column), dtF24_003.Filler009Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_003.Filler009Column), value, dtF24_003.Filler009Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler009(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.Filler009Column), dtF24_003.Filler009Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler010() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.Filler010Column), dtF24_003.Filler010Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(dtF24_003.Filler010Column), value, dtF24_003.Filler010Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler010(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.Filler010Column), dtF24_003.Filler010Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' E_AltCont has only the parameterless property. Its reads always pass False to
        ''' GetFieldDec, and no overload here lets a caller supply the flag for this column.
        ''' </summary>
        Public Property E_AltCont() As Decimal
            Get
                Return Me.GetFieldDec(Me(dtF24_003.E_AltContColumn), dtF24_003.E_AltContColumn.ColumnName, False)
            End Get
            Set
                ' The setter is identical to the other Decimal setters: current cell, new value,
                ' column name.
                Me.SetField(Me(dtF24_003.E_AltContColumn), value, dtF24_003.E_AltContColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
