' Exposes the columns of one row of table 740_004 as typed properties on the nested row class of
' dataset ds740_004. Each getter takes the row's cell for a column object held by dt740_004 and
' passes the cell and the column name to an inherited reader: GetFieldString, GetFieldlong or
' GetFieldShort. Each setter passes the same pair and the new value to the inherited SetField, so
' conversion and storage are handled by the base classes. Every Long column comes as a pair: a
' read-write property that always passes False as the third reader argument, and a read-only
' overload that takes that flag from the caller. Only RicArt85_FlagDed checks a value before
' storing it.
Imports System
Imports System.Linq
Imports System.Data.Common
Imports System.Data.SqlTypes

Imports Microsoft
Imports Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase



    Partial Public Class _740_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '----RegContrSucc : Stringa
        Public Property RegContrSucc() As String
            Get
                ' The getter gives the base reader both the cell and the column name. How a null
                ' cell becomes a String is decided by GetFieldString, not here.
                Return GetFieldString(Me(dt740_004.RegContrSuccColumn), dt740_004.RegContrSuccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter uses the same cell-and-name pair as the getter, so a read and a write
                ' on this property always reach the same column.
                SetField(Me(dt740_004.RegContrSuccColumn), value, dt740_004.RegContrSuccColumn.ColumnName)
            End Set
        End Property

        '----NoDetrArt13c5 : Stringa
        Public Property NoDetrArt13c5() As String
            Get
                ' String columns follow the RegContrSucc pattern: GetFieldString for reading, and
                ' no sign-flag overload.
                Return GetFieldString(Me(dt740_004.NoDetrArt13c5Column), dt740_004.NoDetrArt13c5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Nothing is checked here; any string, including Nothing, goes to SetField as
                ' given.
                SetField(Me(dt740_004.NoDetrArt13c5Column), value, dt740_004.NoDetrArt13c5Column.ColumnName)
            End Set
        End Property

        '----RicArt85_c1 : Qta10_2
        Public Property RicArt85_c1() As Long
            Get
                ' The plain getter fixes GetFieldlong's third argument to False. To pass True, use
                ' the overload below.
                Return GetFieldlong(Me(dt740_004.RicArt85_c1Column), dt740_004.RicArt85_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter takes no flag: the Long value, negative or not, goes unchanged to
                ' SetField.
                SetField(Me(dt740_004.RicArt85_c1Column), value, dt740_004.RicArt85_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload shares its name with the read-write property. VB tells
        ''' RicArt85_c1 from RicArt85_c1(flag) by argument count, so the flag must be passed
        ''' explicitly to reach this version.
        ''' </summary>
        Public ReadOnly Property RicArt85_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is forwarded unchanged, so RicArt85_c1(False) returns the same
                ' value as RicArt85_c1.
                Return GetFieldlong(Me(dt740_004.RicArt85_c1Column), dt740_004.RicArt85_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '----RicArt85_DedForf : Qta10_2
        Public Property RicArt85_DedForf() As Long
            Get
                ' Same reader call as RicArt85_c1, with the flag fixed to False.
                Return GetFieldlong(Me(dt740_004.RicArt85_DedForfColumn), dt740_004.RicArt85_DedForfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write goes to the RicArt85_DedForf column through the shared SetField path.
                SetField(Me(dt740_004.RicArt85_DedForfColumn), value, dt740_004.RicArt85_DedForfColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the property above; only the flag differs.
        ''' </summary>
        Public ReadOnly Property RicArt85_DedForf(ByVal bolNegative As Boolean) As Long
            Get
                ' When the flag is False, the result equals the plain RicArt85_DedForf getter.
                Return GetFieldlong(Me(dt740_004.RicArt85_DedForfColumn), dt740_004.RicArt85_DedForfColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----RicArt85_FlagDed : Contatore
        Public Property RicArt85_FlagDed() As Short
            Get
                ' The value is read as Short through GetFieldShort. Unlike the Long columns, this
                ' one has no sign-flag overload.
                Return GetFieldShort(Me(dt740_004.RicArt85_FlagDedColumn), dt740_004.RicArt85_FlagDedColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the value's decimal text. 0, 1 and 2 pass. 3
                ' ("3") and -1 ("-1") are not found in "0|1|2", and 12 fails because "12" never
                ' occurs there, so exactly 0, 1 and 2 are accepted.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A rejected value is reported in a modal message box naming the value, the
                    ' column and table 740_004. For 5, the text shows 5. No exception is raised,
                    ' so the caller gets no signal that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RicArt85_FlagDed della tabella 740_004", value.ToString))
                    ' Leaving before SetField keeps the row's previous value unchanged.
                    Return
                End If
                ' This line is reached only for 0, 1 or 2.
                SetField(Me(dt740_004.RicArt85_FlagDedColumn), value, dt740_004.RicArt85_FlagDedColumn.ColumnName)
            End Set
        End Property

        '----RicArt85_Agrit : Qta10_2
        Public Property RicArt85_Agrit() As Long
            Get
                ' The flag is fixed to False, as for every plain Long getter here.
                Return GetFieldlong(Me(dt740_004.RicArt85_AgritColumn), dt740_004.RicArt85_AgritColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Any Long value is accepted; only the Short flag column above filters its input.
                SetField(Me(dt740_004.RicArt85_AgritColumn), value, dt740_004.RicArt85_AgritColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of RicArt85_Agrit; it reads the same column object as the property.
        ''' </summary>
        Public ReadOnly Property RicArt85_Agrit(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong untouched, and the effect of True is decided
                ' there.
                Return GetFieldlong(Me(dt740_004.RicArt85_AgritColumn), dt740_004.RicArt85_AgritColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----RicArt85_c1094 : Qta11_2
        Public Property RicArt85_c1094() As Long
            Get
                ' The column comment says Qta11_2 rather than Qta10_2, yet the column is read
                ' through the same GetFieldlong call and returned as Long.
                Return GetFieldlong(Me(dt740_004.RicArt85_c1094Column), dt740_004.RicArt85_c1094Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write path is the same as for the Qta10_2 columns; no width check is made
                ' here.
                SetField(Me(dt740_004.RicArt85_c1094Column), value, dt740_004.RicArt85_c1094Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload mirrors the others, with the flag taken from the caller.
        ''' </summary>
        Public ReadOnly Property RicArt85_c1094(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.RicArt85_c1094Column), dt740_004.RicArt85_c1094Column.ColumnName, bolNegative)
            End Get
        End Property

        '----RicArt85_c2 : Qta10_2
        Public Property RicArt85_c2() As Long
            Get
                ' The flag is fixed to False for the plain read of RicArt85_c2.
                Return GetFieldlong(Me(dt740_004.RicArt85_c2Column), dt740_004.RicArt85_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is stored through SetField with this column's cell and name.
                SetField(Me(dt740_004.RicArt85_c2Column), value, dt740_004.RicArt85_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload must be called with an argument; without one, the read-write property is
        ''' chosen.
        ''' </summary>
        Public ReadOnly Property RicArt85_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.RicArt85_c2Column), dt740_004.RicArt85_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '----AltriRicavi : Qta10_2
        Public Property AltriRicavi() As Long
            Get
                ' AltriRicavi is read through the shared Long reader with the flag fixed to False.
                Return GetFieldlong(Me(dt740_004.AltriRicaviColumn), dt740_004.AltriRicaviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter passes its value straight to SetField without checking it.
                SetField(Me(dt740_004.AltriRicaviColumn), value, dt740_004.AltriRicaviColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of the AltriRicavi column.
        ''' </summary>
        Public ReadOnly Property AltriRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.AltriRicaviColumn), dt740_004.AltriRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----AdegParStudi : Qta10_2
        Public Property AdegParStudi() As Long
            Get
                ' AdegParStudi uses the same reader as the other Long columns.
                Return GetFieldlong(Me(dt740_004.AdegParStudiColumn), dt740_004.AdegParStudiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The write goes through SetField with this column's cell and name.
                SetField(Me(dt740_004.AdegParStudiColumn), value, dt740_004.AdegParStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded; False gives the plain getter's result.
        ''' </summary>
        Public ReadOnly Property AdegParStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.AdegParStudiColumn), dt740_004.AdegParStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----RicAltro : Qta10_2
        Public Property RicAltro() As Long
            Get
                ' RicAltro is read with the flag fixed to False.
                Return GetFieldlong(Me(dt740_004.RicAltroColumn), dt740_004.RicAltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.RicAltroColumn), value, dt740_004.RicAltroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only variant; it cannot be assigned to because it has no setter.
        ''' </summary>
        Public ReadOnly Property RicAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.RicAltroColumn), dt740_004.RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----RicNoAnnotati : Qta10_2
        Public Property RicNoAnnotati() As Long
            Get
                ' RicNoAnnotati is read through GetFieldlong with the flag fixed to False.
                Return GetFieldlong(Me(dt740_004.RicNoAnnotatiColumn), dt740_004.RicNoAnnotatiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.RicNoAnnotatiColumn), value, dt740_004.RicNoAnnotatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of the same RicNoAnnotati cell.
        ''' </summary>
        Public ReadOnly Property RicNoAnnotati(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.RicNoAnnotatiColumn), dt740_004.RicNoAnnotatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----PlusvAut_daAltA_c1 : Qta10_2
        Public Property PlusvAut_daAltA_c1() As Long
            Get
                ' The _c1 and _c2 columns below are separate table columns, each with its own
                ' column object and accessor pair.
                Return GetFieldlong(Me(dt740_004.PlusvAut_daAltA_c1Column), dt740_004.PlusvAut_daAltA_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.PlusvAut_daAltA_c1Column), value, dt740_004.PlusvAut_daAltA_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged overload for PlusvAut_daAltA_c1.
        ''' </summary>
        Public ReadOnly Property PlusvAut_daAltA_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.PlusvAut_daAltA_c1Column), dt740_004.PlusvAut_daAltA_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '----PlusvAut_daAltA_c2 : Qta10_2
        Public Property PlusvAut_daAltA_c2() As Long
            Get
                ' The _c2 companion is read through its own column object.
                Return GetFieldlong(Me(dt740_004.PlusvAut_daAltA_c2Column), dt740_004.PlusvAut_daAltA_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.PlusvAut_daAltA_c2Column), value, dt740_004.PlusvAut_daAltA_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_daAltA_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.PlusvAut_daAltA_c2Column), dt740_004.PlusvAut_daAltA_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '----PlusvNoRateizz_c1 : Qta10_2
        Public Property PlusvNoRateizz_c1() As Long
            Get
                ' PlusvNoRateizz_c1 is read with the flag fixed to False.
                Return GetFieldlong(Me(dt740_004.PlusvNoRateizz_c1Column), dt740_004.PlusvNoRateizz_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.PlusvNoRateizz_c1Column), value, dt740_004.PlusvNoRateizz_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvNoRateizz_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.PlusvNoRateizz_c1Column), dt740_004.PlusvNoRateizz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '----PlusvRamoAz_c1 : Qta10_2
        Public Property PlusvRamoAz_c1() As Long
            Get
                ' PlusvRamoAz_c1 uses the same reader and the same fixed False flag.
                Return GetFieldlong(Me(dt740_004.PlusvRamoAz_c1Column), dt740_004.PlusvRamoAz_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.PlusvRamoAz_c1Column), value, dt740_004.PlusvRamoAz_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRamoAz_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.PlusvRamoAz_c1Column), dt740_004.PlusvRamoAz_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '----PlusvNoRateizz_c2 : Qta10_2
        Public Property PlusvNoRateizz_c2() As Long
            Get
                ' PlusvNoRateizz_c2 is read separately from PlusvNoRateizz_c1; the two share no
                ' state.
                Return GetFieldlong(Me(dt740_004.PlusvNoRateizz_c2Column), dt740_004.PlusvNoRateizz_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.PlusvNoRateizz_c2Column), value, dt740_004.PlusvNoRateizz_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvNoRateizz_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.PlusvNoRateizz_c2Column), dt740_004.PlusvNoRateizz_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '----PlusvAut_c1 : Qta10_2
        Public Property PlusvAut_c1() As Long
            Get
                ' PlusvAut_c1 is read with the flag fixed to False.
                Return GetFieldlong(Me(dt740_004.PlusvAut_c1Column), dt740_004.PlusvAut_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.PlusvAut_c1Column), value, dt740_004.PlusvAut_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.PlusvAut_c1Column), dt740_004.PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '----PlusvAut_c2 : Qta10_2
        Public Property PlusvAut_c2() As Long
            Get
                ' PlusvAut_c2 is read from its own column, independent of _c1.
                Return GetFieldlong(Me(dt740_004.PlusvAut_c2Column), dt740_004.PlusvAut_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.PlusvAut_c2Column), value, dt740_004.PlusvAut_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvAut_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.PlusvAut_c2Column), dt740_004.PlusvAut_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '----ContrAut_daAltA : Qta10_2
        Public Property ContrAut_daAltA() As Long
            Get
                ' ContrAut_daAltA is read through GetFieldlong like the columns above.
                Return GetFieldlong(Me(dt740_004.ContrAut_daAltAColumn), dt740_004.ContrAut_daAltAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.ContrAut_daAltAColumn), value, dt740_004.ContrAut_daAltAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut_daAltA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.ContrAut_daAltAColumn), dt740_004.ContrAut_daAltAColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----ContrNoRateizz : Qta10_2
        Public Property ContrNoRateizz() As Long
            Get
                ' ContrNoRateizz is read with the flag fixed to False.
                Return GetFieldlong(Me(dt740_004.ContrNoRateizzColumn), dt740_004.ContrNoRateizzColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.ContrNoRateizzColumn), value, dt740_004.ContrNoRateizzColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrNoRateizz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.ContrNoRateizzColumn), dt740_004.ContrNoRateizzColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----ContrAut : Qta10_2
        Public Property ContrAut() As Long
            Get
                ' ContrAut is read through the shared Long reader.
                Return GetFieldlong(Me(dt740_004.ContrAutColumn), dt740_004.ContrAutColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt740_004.ContrAutColumn), value, dt740_004.ContrAutColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt740_004.ContrAutColumn), dt740_004.ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        '----Terreni : Qta10_2
        Public Property Terreni() As Long
            Get
                ' Terreni, the last accessor pair, follows the same pattern: the plain getter
                ' fixes the flag to False.
                Return GetFieldlong(Me(dt740_004.TerreniColumn), dt740_004.TerreniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Terreni's setter writes through SetField like every setter in this class, with
                ' no check on the value.
                SetField(Me(dt740_004.TerreniColumn), value, dt740_004.TerreniColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged Terreni overload; this class has no setter that takes the flag.
        ''' </summary>
        Public ReadOnly Property Terreni(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed straight through, so Terreni(False) matches Terreni.
                Return GetFieldlong(Me(dt740_004.TerreniColumn), dt740_004.TerreniColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
