' Gives each row of the ds740_072 data set typed properties over the columns exposed by dt740_072,
' so callers work with Long, Short and Decimal values instead of raw cell objects. Every getter
' fetches the row's current cell through the DataRow indexer keyed by the column object, then
' hands it and the column's name to a base-class reader: GetFieldlong, GetFieldShort or
' GetFieldDec. Every setter hands the current cell, the new value and the column name to the
' generic SetField. Most numeric columns come as two same-named properties: a read/write one whose
' getter passes False as bolNegative, and a read-only overload that passes the caller's
' bolNegative through unchanged. Option Strict Off lets the file rely on implicit narrowing
' conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_072

    Inherits DataSetBase

    
    Partial public class _740_072Row
        Inherits DataRowBase
        
            
        ''' <summary>
        ''' Read-only overload keyed by bolNegative. For example, row.PerditaCrediti_Bil(True) reads
        ''' the cell with Me(PerditaCrediti_BilColumn), then calls GetFieldlong with that cell, the
        ''' column's ColumnName and True. Unlike the other Long columns, this file declares it only
        ''' in its flag-taking form.
        ''' </summary>
        Public ReadOnly Property PerditaCrediti_Bil(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) uses the DataRow indexer with a DataColumn and returns the stored
                ' value as Object. The column name travels as a separate string argument, so
                ' GetFieldlong receives both the value and the name.
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaCrediti_BilColumn), Me.dt740_072.PerditaCrediti_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' The getter gives the same result as PerditaCrediti_Fis(False). If the default flag or
        ''' the reader changes in one of the two properties, change the other too, or the two ways
        ''' of reading this column will disagree.
        ''' </summary>
        Public Property PerditaCrediti_Fis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaCrediti_FisColumn), Me.dt740_072.PerditaCrediti_FisColumn.ColumnName, False)
            End Get
            Set
                ' SetField takes the cell's current value first, then the new value and the column
                ' name, so the old value is available to it when the new one is stored.
                Me.SetField(Of Long)(Me(Me.dt740_072.PerditaCrediti_FisColumn), value, Me.dt740_072.PerditaCrediti_FisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB chooses between the two properties by their argument lists. PerditaCrediti_Fis with
        ''' no argument binds to the read/write property, and PerditaCrediti_Fis(True) binds to this
        ''' read-only one. Assigning to PerditaCrediti_Fis(True) does not compile, so every write
        ''' goes through the parameterless form.
        ''' </summary>
        Public ReadOnly Property PerditaCrediti_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaCrediti_FisColumn), Me.dt740_072.PerditaCrediti_FisColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' UtilFondo_Bil follows the same pattern as the columns around it. Its two getters differ
        ''' only in passing the literal False or the caller's bolNegative.
        ''' </summary>
        Public Property UtilFondo_Bil As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.UtilFondo_BilColumn), Me.dt740_072.UtilFondo_BilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.UtilFondo_BilColumn), value, Me.dt740_072.UtilFondo_BilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtilFondo_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.UtilFondo_BilColumn), Me.dt740_072.UtilFondo_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' The PerdNoRil columns come as a _Bil and _Fis pair with no _Diff column declared next to
        ''' them. Each one still has a read/write form and a flag-taking read-only form.
        ''' </summary>
        Public Property PerdNoRil_Bil As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerdNoRil_BilColumn), Me.dt740_072.PerdNoRil_BilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.PerdNoRil_BilColumn), value, Me.dt740_072.PerdNoRil_BilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoRil_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerdNoRil_BilColumn), Me.dt740_072.PerdNoRil_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        Public Property PerdNoRil_Fis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerdNoRil_FisColumn), Me.dt740_072.PerdNoRil_FisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.PerdNoRil_FisColumn), value, Me.dt740_072.PerdNoRil_FisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoRil_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerdNoRil_FisColumn), Me.dt740_072.PerdNoRil_FisColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' The PerditaDed columns start the first _Bil, _Fis and _Diff triple. Each member of the
        ''' triple is a separate stored Long column with its own pair of properties.
        ''' </summary>
        Public Property PerditaDed_Bil As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaDed_BilColumn), Me.dt740_072.PerditaDed_BilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.PerditaDed_BilColumn), value, Me.dt740_072.PerditaDed_BilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaDed_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaDed_BilColumn), Me.dt740_072.PerditaDed_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        Public Property PerditaDed_Fis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaDed_FisColumn), Me.dt740_072.PerditaDed_FisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.PerditaDed_FisColumn), value, Me.dt740_072.PerditaDed_FisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaDed_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaDed_FisColumn), Me.dt740_072.PerditaDed_FisColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' The accessors store PerditaDed_Diff as an ordinary cell. They do not derive it from
        ''' PerditaDed_Bil and PerditaDed_Fis, so the value changes only when something assigns it.
        ''' </summary>
        Public Property PerditaDed_Diff As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaDed_DiffColumn), Me.dt740_072.PerditaDed_DiffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.PerditaDed_DiffColumn), value, Me.dt740_072.PerditaDed_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaDed_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.PerditaDed_DiffColumn), Me.dt740_072.PerditaDed_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' SvalCred repeats the _Bil, _Fis and _Diff triple. All three columns use the same
        ''' GetFieldlong and SetField(Of Long) calls, differing only in the column object passed.
        ''' </summary>
        Public Property SvalCred_Bil As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCred_BilColumn), Me.dt740_072.SvalCred_BilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCred_BilColumn), value, Me.dt740_072.SvalCred_BilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCred_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCred_BilColumn), Me.dt740_072.SvalCred_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        Public Property SvalCred_Fis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCred_FisColumn), Me.dt740_072.SvalCred_FisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCred_FisColumn), value, Me.dt740_072.SvalCred_FisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCred_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCred_FisColumn), Me.dt740_072.SvalCred_FisColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        Public Property SvalCred_Diff As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCred_DiffColumn), Me.dt740_072.SvalCred_DiffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCred_DiffColumn), value, Me.dt740_072.SvalCred_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCred_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCred_DiffColumn), Me.dt740_072.SvalCred_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' SvalCredFin is a further Long triple built the same way. Adding a column of this kind
        ''' means writing both the read/write property and the bolNegative overload, so that it
        ''' matches its neighbours.
        ''' </summary>
        Public Property SvalCredFin_Bil As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredFin_BilColumn), Me.dt740_072.SvalCredFin_BilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCredFin_BilColumn), value, Me.dt740_072.SvalCredFin_BilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredFin_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredFin_BilColumn), Me.dt740_072.SvalCredFin_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        Public Property SvalCredFin_Fis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredFin_FisColumn), Me.dt740_072.SvalCredFin_FisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCredFin_FisColumn), value, Me.dt740_072.SvalCredFin_FisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredFin_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredFin_FisColumn), Me.dt740_072.SvalCredFin_FisColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        Public Property SvalCredFin_Diff As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredFin_DiffColumn), Me.dt740_072.SvalCredFin_DiffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCredFin_DiffColumn), value, Me.dt740_072.SvalCredFin_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredFin_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredFin_DiffColumn), Me.dt740_072.SvalCredFin_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' Totale_Diff is read from its own cell. The getter does not add up the other _Diff
        ''' columns, so its value changes only when it is assigned.
        ''' </summary>
        Public Property Totale_Diff As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Totale_DiffColumn), Me.dt740_072.Totale_DiffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.Totale_DiffColumn), value, Me.dt740_072.Totale_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Totale_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.Totale_DiffColumn), Me.dt740_072.Totale_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' ErogLib_c2_Flag is the only Short column. GetFieldShort takes no bolNegative argument,
        ''' and no flag-taking overload exists, so no caller-supplied flag reaches its reader.
        ''' </summary>
        Public Property ErogLib_c2_Flag As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_072.ErogLib_c2_FlagColumn), Me.dt740_072.ErogLib_c2_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_072.ErogLib_c2_FlagColumn), value, Me.dt740_072.ErogLib_c2_FlagColumn.ColumnName)
            End Set
        End Property
            
        ''' <summary>
        ''' RicVendPrest switches to Decimal: reads go through GetFieldDec and writes through
        ''' SetField(Of Decimal). The parameterless getter passes False as bolNegative, as the Long
        ''' columns do.
        ''' </summary>
        Public Property RicVendPrest As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_072.RicVendPrestColumn), Me.dt740_072.RicVendPrestColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_072.RicVendPrestColumn), value, Me.dt740_072.RicVendPrestColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A Long assigned to this property widens to Decimal without loss. Reading it into a Long
        ''' variable compiles only because Option Strict is Off. That conversion rounds to an
        ''' integer and throws OverflowException when the value is outside the Long range.
        ''' </summary>
        Public ReadOnly Property RicVendPrest(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_072.RicVendPrestColumn), Me.dt740_072.RicVendPrestColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' AltriRicProv is a second Decimal column. It has the same pair of a read/write property
        ''' and a read-only overload taking bolNegative.
        ''' </summary>
        Public Property AltriRicProv As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_072.AltriRicProvColumn), Me.dt740_072.AltriRicProvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_072.AltriRicProvColumn), value, Me.dt740_072.AltriRicProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_072.AltriRicProvColumn), Me.dt740_072.AltriRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' The TotDettRicProv getter returns the stored cell only. It does not sum RicVendPrest and
        ''' AltriRicProv, so the value changes only when something assigns this column.
        ''' </summary>
        Public Property TotDettRicProv As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_072.TotDettRicProvColumn), Me.dt740_072.TotDettRicProvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_072.TotDettRicProvColumn), value, Me.dt740_072.TotDettRicProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDettRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_072.TotDettRicProvColumn), Me.dt740_072.TotDettRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' SvalCredEsPrec returns to Long columns. It forms another _Bil, _Fis and _Diff triple
        ''' that uses the same reader and writer calls as SvalCred.
        ''' </summary>
        Public Property SvalCredEsPrec_Bil As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredEsPrec_BilColumn), Me.dt740_072.SvalCredEsPrec_BilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCredEsPrec_BilColumn), value, Me.dt740_072.SvalCredEsPrec_BilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredEsPrec_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredEsPrec_BilColumn), Me.dt740_072.SvalCredEsPrec_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        Public Property SvalCredEsPrec_Fis As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredEsPrec_FisColumn), Me.dt740_072.SvalCredEsPrec_FisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCredEsPrec_FisColumn), value, Me.dt740_072.SvalCredEsPrec_FisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredEsPrec_Fis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredEsPrec_FisColumn), Me.dt740_072.SvalCredEsPrec_FisColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' As with the other _Diff columns, this value is stored, not worked out from
        ''' SvalCredEsPrec_Bil and SvalCredEsPrec_Fis by these accessors.
        ''' </summary>
        Public Property SvalCredEsPrec_Diff As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredEsPrec_DiffColumn), Me.dt740_072.SvalCredEsPrec_DiffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt740_072.SvalCredEsPrec_DiffColumn), value, Me.dt740_072.SvalCredEsPrec_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredEsPrec_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.SvalCredEsPrec_DiffColumn), Me.dt740_072.SvalCredEsPrec_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
            
        ''' <summary>
        ''' AccIndVarCred_Diff is declared with only the read/write form. Its reads therefore always
        ''' pass False to GetFieldlong, and no caller can supply another bolNegative value through
        ''' this class.
        ''' </summary>
        Public Property AccIndVarCred_Diff As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt740_072.AccIndVarCred_DiffColumn), Me.dt740_072.AccIndVarCred_DiffColumn.ColumnName, False)
            End Get
            Set
                ' The write path matches the other Long columns. SetField(Of Long) receives the
                ' current cell, the new value and the column's ColumnName, in that order.
                Me.SetField(Of Long)(Me(Me.dt740_072.AccIndVarCred_DiffColumn), value, Me.dt740_072.AccIndVarCred_DiffColumn.ColumnName)
            End Set
        End Property
                    
    End Class
End Class
