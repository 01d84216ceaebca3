' Typed read/write properties over the cells of an F24_088 row, each tied to one DataColumn
' obtained from dtF24_088. Every getter indexes the row by that column to get the raw cell value,
' then passes it with the column name to a DataRowBase helper for the property's type
' (GetFieldShort or GetFieldString). Every setter passes the current cell value, the new value and
' the column name to the generic SetField. The properties declare no fields of their own and each
' one reads or writes only its own cell, so they can be used in any order. Under Option Strict
' Off, callers may assign wider numeric or mismatched values, and the compiler inserts implicit
' conversions for them.
Option Strict Off
Option Explicit On

Imports System.Data.SqlTypes

Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _F24_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Short-typed pattern: the getter uses GetFieldShort and the setter uses SetField(Of
        ''' Short). If the column's data type changes, the property type, the getter helper and the
        ''' generic argument must change together. Otherwise Option Strict Off lets the mismatch
        ''' compile, and it only shows up as a conversion at run time.
        ''' </summary>
        Public Property Filler126 As Short
            Get
                ' The column object is fetched from dtF24_088 on every access rather than kept in
                ' the row, so each call follows whatever column that member returns at that
                ' moment.
                Dim col As System.Data.DataColumn = dtF24_088.Filler126Column
                ' Me(col) indexes the DataRow by column object and yields the raw cell value as
                ' Object. Turning it into a Short is left entirely to GetFieldShort, which also
                ' gets the column name alongside the value.
                Return MyBase.GetFieldShort(Me(col), dtF24_088.Filler126Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler126Column
                ' The cell's current value is read first and handed to SetField together with the
                ' incoming value and the column name. SetField therefore has the old value, the
                ' new value and the column identity for every write made through this property.
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.Filler126Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String-typed pattern, identical to the Short one except that it uses GetFieldString and
        ''' SetField(Of String). Filler127 through Filler130 all follow it.
        ''' </summary>
        Public Property Filler127 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler127Column
                ' The column is named twice: once through col and once through
                ' dtF24_088.Filler127Column.ColumnName. Both must refer to the same column, so a
                ' rename or remap has to change both spots in the getter and in the setter.
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler127Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler127Column
                ' Value is the implicit setter parameter and is already typed as String, so no
                ' conversion happens here. Anything the caller assigned was converted before the
                ' setter ran.
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler127Column.ColumnName)
            End Set
        End Property
        Public Property Filler128 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler128Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler128Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler128Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler128Column.ColumnName)
            End Set
        End Property
        Public Property Filler129 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler129Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler129Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler129Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler129Column.ColumnName)
            End Set
        End Property
        Public Property Filler130 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler130Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler130Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler130Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler130Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler131, Filler132, Filler135, Filler136 and Filler022 are the Short-typed filler
        ''' properties in this row. The other fillers here are String-typed, so check which helper a
        ''' property uses before copying it as a template.
        ''' </summary>
        Public Property Filler131 As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler131Column
                Return MyBase.GetFieldShort(Me(col), dtF24_088.Filler131Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler131Column
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.Filler131Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like Filler131, this getter returns whatever GetFieldShort produces for the cell, so the
        ''' property itself adds no range check or default.
        ''' </summary>
        Public Property Filler132 As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler132Column
                Return MyBase.GetFieldShort(Me(col), dtF24_088.Filler132Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler132Column
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.Filler132Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler133 and Filler134 return to the String pattern after the two Short fillers before
        ''' them.
        ''' </summary>
        Public Property Filler133 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler133Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler133Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler133Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler133Column.ColumnName)
            End Set
        End Property
        Public Property Filler134 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler134Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler134Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler134Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler134Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller assigning an Integer such as 40000 to this Short property compiles under Option
        ''' Strict Off. At run time it fails with an OverflowException, because Short only holds
        ''' -32768 to 32767. A value such as 300 converts and reaches SetField unchanged.
        ''' </summary>
        Public Property Filler135 As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler135Column
                Return MyBase.GetFieldShort(Me(col), dtF24_088.Filler135Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler135Column
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.Filler135Column.ColumnName)
            End Set
        End Property
        Public Property Filler136 As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler136Column
                Return MyBase.GetFieldShort(Me(col), dtF24_088.Filler136Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler136Column
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.Filler136Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler137 is the last property in the numbered 126 to 137 run. The properties after it
        ''' bind by their own column objects, so their position in the class has no bearing on which
        ''' cell they reach.
        ''' </summary>
        Public Property Filler137 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler137Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler137Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler137Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler137Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Property order does not follow the column numbering: Filler107, Filler004, Filler005 and
        ''' Filler022 come after Filler137. Each accessor binds through its own column object, so
        ''' reordering, inserting or removing properties never shifts which cell another property
        ''' reads or writes.
        ''' </summary>
        Public Property Filler107 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler107Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler107Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler107Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler107Column.ColumnName)
            End Set
        End Property
        Public Property Filler004 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler004Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler004Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler004Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler004Column.ColumnName)
            End Set
        End Property
        Public Property Filler005 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler005Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.Filler005Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler005Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.Filler005Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short-typed, unlike Filler004 and Filler005 just above it, so values come back through
        ''' GetFieldShort rather than GetFieldString.
        ''' </summary>
        Public Property Filler022 As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.Filler022Column
                Return MyBase.GetFieldShort(Me(col), dtF24_088.Filler022Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.Filler022Column
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.Filler022Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Held as a String rather than a date or time type. The property does no parsing or format
        ''' check, so the text is returned exactly as GetFieldString gives it, and any string a
        ''' caller assigns is passed to SetField as is.
        ''' </summary>
        Public Property DatVarPar As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.DatVarParColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.DatVarParColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.DatVarParColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.DatVarParColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVarPar is a separate column from DatVarPar. Setting one leaves the other unchanged,
        ''' so a caller that needs both in step must assign each explicitly.
        ''' </summary>
        Public Property OraVarPar As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.OraVarParColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.OraVarParColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.OraVarParColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.OraVarParColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Plain String passthrough: no trimming, padding or length rule is applied here, so any
        ''' such rule must come from the column definition or SetField.
        ''' </summary>
        Public Property MatCIPAG As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.MatCIPAGColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.MatCIPAGColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.MatCIPAGColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.MatCIPAGColumn.ColumnName)
            End Set
        End Property
        Public Property CodComp As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.CodCompColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.CodCompColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.CodCompColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.CodCompColumn.ColumnName)
            End Set
        End Property
        Public Property ProCCIAA As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.ProCCIAAColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.ProCCIAAColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.ProCCIAAColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.ProCCIAAColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short-typed with the same overflow rule as the fillers. The name suffix is part of the
        ''' property name and says nothing the code checks; the getter and setter treat the value as
        ''' an ordinary Short.
        ''' </summary>
        Public Property TipoConsZERO As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.TipoConsZEROColumn
                Return MyBase.GetFieldShort(Me(col), dtF24_088.TipoConsZEROColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.TipoConsZEROColumn
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.TipoConsZEROColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Independent of TipoConsZERO: each reads and writes its own column, and neither setter
        ''' touches the other's cell.
        ''' </summary>
        Public Property TipoCons1000 As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.TipoCons1000Column
                Return MyBase.GetFieldShort(Me(col), dtF24_088.TipoCons1000Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.TipoCons1000Column
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.TipoCons1000Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Stored as text like DatVarPar, so comparisons or ordering on this value are string
        ''' comparisons unless the caller converts it first.
        ''' </summary>
        Public Property DatFinVal As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.DatFinValColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.DatFinValColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.DatFinValColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.DatFinValColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' MailInviataVers and MailInviataVersNew map to two distinct columns. Writing one does not
        ''' copy or clear the other, so keeping them consistent is the caller's job.
        ''' </summary>
        Public Property MailInviataVers As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.MailInviataVersColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.MailInviataVersColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.MailInviataVersColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.MailInviataVersColumn.ColumnName)
            End Set
        End Property
        Public Property MailInviataVersNew As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.MailInviataVersNewColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.MailInviataVersNewColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.MailInviataVersNewColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.MailInviataVersNewColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short-typed. Callers that treat this as a flag must convert the value themselves,
        ''' because the property passes through whatever Short GetFieldShort yields.
        ''' </summary>
        Public Property F24Sempl As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.F24SemplColumn
                Return MyBase.GetFieldShort(Me(col), dtF24_088.F24SemplColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.F24SemplColumn
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.F24SemplColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String-typed, even though TipoConsZERO above shares the same name suffix but is Short.
        ''' Match the type by the property declaration, not by the name.
        ''' </summary>
        Public Property CodiceFornitoreZERO As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.CodiceFornitoreZEROColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.CodiceFornitoreZEROColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.CodiceFornitoreZEROColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.CodiceFornitoreZEROColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is read and written as text with no interpretation here. Any meaning given to
        ''' particular contents is decided outside this property.
        ''' </summary>
        Public Property Predefinito As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.PredefinitoColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.PredefinitoColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.PredefinitoColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.PredefinitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Short-typed like F24Sempl. Assigning a Boolean compiles under Option Strict Off and is
        ''' converted by VB rules, so True is stored as -1, not 1.
        ''' </summary>
        Public Property UnicoAddebito As Short
            Get
                Dim col As System.Data.DataColumn = dtF24_088.UnicoAddebitoColumn
                Return MyBase.GetFieldShort(Me(col), dtF24_088.UnicoAddebitoColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.UnicoAddebitoColumn
                MyBase.SetField(Of Short)(Me(col), value, dtF24_088.UnicoAddebitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Returned and stored as plain text. The property applies no format, length or checksum
        ''' validation, so an unchecked value written here reaches the cell through SetField
        ''' unchanged.
        ''' </summary>
        Public Property CodiceIBAN As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.CodiceIBANColumn
                Return MyBase.GetFieldString(Me(col), dtF24_088.CodiceIBANColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.CodiceIBANColumn
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.CodiceIBANColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each BarCod property maps one-to-one to its own column, and the getters and setters
        ''' never combine or split the text across columns.
        ''' </summary>
        Public Property BarCod2 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.BarCod2Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.BarCod2Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.BarCod2Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.BarCod2Column.ColumnName)
            End Set
        End Property
        Public Property BarCod4 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.BarCod4Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.BarCod4Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.BarCod4Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.BarCod4Column.ColumnName)
            End Set
        End Property
        Public Property BarCod5 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.BarCod5Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.BarCod5Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.BarCod5Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.BarCod5Column.ColumnName)
            End Set
        End Property
        Public Property BarCod6 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.BarCod6Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.BarCod6Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.BarCod6Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.BarCod6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' BarCod6_2 is a column of its own, not a part of BarCod6. Writing it leaves BarCod6
        ''' untouched, and code that builds both has to set each one.
        ''' </summary>
        Public Property BarCod6_2 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.BarCod6_2Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.BarCod6_2Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.BarCod6_2Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.BarCod6_2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last accessor of the row class; it follows the same String pattern, so adding a new
        ''' column means copying this shape and changing all three column references together.
        ''' </summary>
        Public Property BarCod7 As String
            Get
                Dim col As System.Data.DataColumn = dtF24_088.BarCod7Column
                Return MyBase.GetFieldString(Me(col), dtF24_088.BarCod7Column.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = dtF24_088.BarCod7Column
                MyBase.SetField(Of String)(Me(col), value, dtF24_088.BarCod7Column.ColumnName)
            End Set
        End Property

    End Class

End Class
