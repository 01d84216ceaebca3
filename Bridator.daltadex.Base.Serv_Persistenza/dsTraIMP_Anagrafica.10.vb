Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase
    
    Partial Public Class _IMP_088Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The C_Old properties are all declared as String, even where they carry figures. No
        ''' parsing or range check happens in these accessors, so callers that add or compare them
        ''' must convert the text themselves.
        ''' </summary>
        Public Property C_OldContrLib() As String
            Get
                ' MyBase.Item with no version argument returns the default version. During an open
                ' edit that is the proposed value, not the committed one. The helper gets the raw
                ' cell object, which may be DBNull, and the column name as a separate string
                ' because the object does not carry it. GetFieldString decides how a null cell
                ' becomes a String, not this property.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldContrLibColumn), dtIMP_088.C_OldContrLibColumn.ColumnName)
            End Get
            Set
                ' The setter reads the current cell through MyBase.Item before handing the new
                ' value to SetField. A write therefore uses the same indexer as a read, and fails
                ' in the same cases, such as a row that has already been deleted.
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldContrLibColumn), value, dtIMP_088.C_OldContrLibColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' C_OldCompAmm repeats the C_OldContrLib pattern: the getter names its column twice and
        ''' the setter names it twice more. All four references must point at the same column.
        ''' Otherwise a read and a write on the same property would touch different cells, or pass a
        ''' name that does not match the cell handed over.
        ''' </summary>
        Public Property C_OldCompAmm() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldCompAmmColumn), dtIMP_088.C_OldCompAmmColumn.ColumnName)
            End Get
            Set
                ' The text goes to SetField exactly as the caller gave it. This setter does no
                ' trimming, padding or length check first.
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldCompAmmColumn), value, dtIMP_088.C_OldCompAmmColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Renaming the property changes nothing in storage. The name given to the helpers comes
        ''' from ColumnName on the column object, not from the property name, so C_OldCompAmmCorr
        ''' and its column may differ in name without breaking this code.
        ''' </summary>
        Public Property C_OldCompAmmCorr() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldCompAmmCorrColumn), dtIMP_088.C_OldCompAmmCorrColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldCompAmmCorrColumn), value, dtIMP_088.C_OldCompAmmCorrColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Because the value is text, comparing two of these fields with &lt; or &gt; orders them
        ''' as strings, not numbers. "9" &gt; "10" is True because "9" sorts after "1", so convert
        ''' both sides before comparing amounts.
        ''' </summary>
        Public Property C_OldImpNoPag() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldImpNoPagColumn), dtIMP_088.C_OldImpNoPagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldImpNoPagColumn), value, dtIMP_088.C_OldImpNoPagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off a number can be assigned here directly, and it is turned into
        ''' text with the current culture. So 1.5 is stored as "1,5" under an Italian culture and as
        ''' "1.5" under an English one.
        ''' </summary>
        Public Property C_OldImpCompFut() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldImpCompFutColumn), dtIMP_088.C_OldImpCompFutColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldImpCompFutColumn), value, dtIMP_088.C_OldImpCompFutColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' When reading back, CDbl follows the current culture just as the write did, while Val
        ''' always expects a dot. Val("1,5") returns 1 because Val stops at the comma.
        ''' </summary>
        Public Property C_OldQuiescenza() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldQuiescenzaColumn), dtIMP_088.C_OldQuiescenzaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldQuiescenzaColumn), value, dtIMP_088.C_OldQuiescenzaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing the returned text with a number, as in C_OldCompNeg = 0, makes VB convert the
        ''' text to Double first. Text that is not a number, such as "abc", then throws
        ''' InvalidCastException instead of giving False.
        ''' </summary>
        Public Property C_OldCompNeg() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldCompNegColumn), dtIMP_088.C_OldCompNegColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldCompNegColumn), value, dtIMP_088.C_OldCompNegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The getter keeps no copy of its own and goes back through the indexer and the helper on
        ''' every read. Code that uses C_OldLeaseBack several times in a loop can hold it in a local
        ''' variable.
        ''' </summary>
        Public Property C_OldLeaseBack() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldLeaseBackColumn), dtIMP_088.C_OldLeaseBackColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldLeaseBackColumn), value, dtIMP_088.C_OldLeaseBackColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The order of these properties in the class has no bearing on column order. Each property
        ''' reaches its column through the column object, never by position.
        ''' </summary>
        Public Property C_OldRicGen() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldRicGenColumn), dtIMP_088.C_OldRicGenColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldRicGenColumn), value, dtIMP_088.C_OldRicGenColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A new text column needs this exact shape: GetFieldString in the getter and SetField in
        ''' the setter, with the new column in both places and its ColumnName passed alongside.
        ''' </summary>
        Public Property C_OldUtPer() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldUtPerColumn), dtIMP_088.C_OldUtPerColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldUtPerColumn), value, dtIMP_088.C_OldUtPerColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Setting C_OldAmmAnt to the text it already holds still calls SetField. This setter makes
        ''' no equality test before passing the write on.
        ''' </summary>
        Public Property C_OldAmmAnt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldAmmAntColumn), dtIMP_088.C_OldAmmAntColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldAmmAntColumn), value, dtIMP_088.C_OldAmmAntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A sign, spaces or thousands separators are kept exactly as written. Only a later
        ''' conversion decides whether the text is a number at all.
        ''' </summary>
        Public Property C_OldPerdFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldPerdFisColumn), dtIMP_088.C_OldPerdFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldPerdFisColumn), value, dtIMP_088.C_OldPerdFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldRivCiv() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldRivCivColumn), dtIMP_088.C_OldRivCivColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldRivCivColumn), value, dtIMP_088.C_OldRivCivColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' C_OldSocNoOp is a String like the rest of the group, so a yes/no value here is whatever
        ''' text the caller writes, not a Boolean.
        ''' </summary>
        Public Property C_OldSocNoOp() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldSocNoOpColumn), dtIMP_088.C_OldSocNoOpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldSocNoOpColumn), value, dtIMP_088.C_OldSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldIntPass() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldIntPassColumn), dtIMP_088.C_OldIntPassColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldIntPassColumn), value, dtIMP_088.C_OldIntPassColumn.ColumnName)
            End Set
        End Property
        
        Public Property C_OldFG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldFGColumn), dtIMP_088.C_OldFGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldFGColumn), value, dtIMP_088.C_OldFGColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' C_OldAltroRS accepts any text, including text that will not convert to a number. A later
        ''' sum over the C_Old group can therefore fail on this one field even when every other
        ''' field is valid.
        ''' </summary>
        Public Property C_OldAltroRS() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldAltroRSColumn), dtIMP_088.C_OldAltroRSColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldAltroRSColumn), value, dtIMP_088.C_OldAltroRSColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As text, leading zeros and spaces count. "0100" and "100" are different values here,
        ''' although both convert to the same number.
        ''' </summary>
        Public Property C_OldIrapUni() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldIrapUniColumn), dtIMP_088.C_OldIrapUniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldIrapUniColumn), value, dtIMP_088.C_OldIrapUniColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Writing C_OldRiepFin does not touch RiepStp or any other column, because each setter in
        ''' this class writes exactly one column.
        ''' </summary>
        Public Property C_OldRiepFin() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.C_OldRiepFinColumn), dtIMP_088.C_OldRiepFinColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.C_OldRiepFinColumn), value, dtIMP_088.C_OldRiepFinColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Filler01 to Filler03 are Short and read through GetFieldShort, while Filler04 onwards
        ''' are String. Changing one of these property types means changing its helper as well.
        ''' Under Option Strict Off an Integer assigned here narrows implicitly, so 40000 raises
        ''' OverflowException at runtime, because Short holds only -32768 to 32767.
        ''' </summary>
        Public Property Filler01() As Short
            Get
                ' A Short cannot be Nothing, so whatever GetFieldShort returns for a null cell
                ' looks, from here, exactly like a stored number of the same value.
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler01Column), dtIMP_088.Filler01Column.ColumnName)
            End Get
            Set
                ' The value reaches SetField as a Short, so the column receives the narrowed
                ' number, not whatever wider value the caller started from.
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler01Column), value, dtIMP_088.Filler01Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Arithmetic on a Short widens to Integer. With Filler02 at 32767, Filler02 + 1 computes
        ''' 32768 without error, and only the assignment back to the property throws
        ''' OverflowException.
        ''' </summary>
        Public Property Filler02() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler02Column), dtIMP_088.Filler02Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler02Column), value, dtIMP_088.Filler02Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a fractional number rounds to even before narrowing, with no error raised. 2.5
        ''' is stored as 2 and 3.5 as 4.
        ''' </summary>
        Public Property Filler03() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(dtIMP_088.Filler03Column), dtIMP_088.Filler03Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler03Column), value, dtIMP_088.Filler03Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' From Filler04 onwards the fillers are text. An empty string and a missing value may read
        ''' back differently, depending on what the helpers do with DBNull.
        ''' </summary>
        Public Property Filler04() As String
            Get
                ' Under Option Strict Off a Short filler can be assigned to a String one, and its
                ' text is stored. With Filler01 at 7, Filler04 = Filler01 writes "7".
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler04Column), dtIMP_088.Filler04Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler04Column), value, dtIMP_088.Filler04Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler05() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler05Column), dtIMP_088.Filler05Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler05Column), value, dtIMP_088.Filler05Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler06() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler06Column), dtIMP_088.Filler06Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler06Column), value, dtIMP_088.Filler06Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler07() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler07Column), dtIMP_088.Filler07Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler07Column), value, dtIMP_088.Filler07Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler08() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler08Column), dtIMP_088.Filler08Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler08Column), value, dtIMP_088.Filler08Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Filler04 to Filler12 share one shape. A reader that expects a number in any of them has
        ''' to parse it, because the getters return text.
        ''' </summary>
        Public Property Filler09() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler09Column), dtIMP_088.Filler09Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler09Column), value, dtIMP_088.Filler09Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler10() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler10Column), dtIMP_088.Filler10Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler10Column), value, dtIMP_088.Filler10Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler11() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler11Column), dtIMP_088.Filler11Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler11Column), value, dtIMP_088.Filler11Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler12() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler12Column), dtIMP_088.Filler12Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler12Column), value, dtIMP_088.Filler12Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' RiepStp and UnicoStp are kept as String, not Boolean. Any text the column accepts is
        ''' stored as given, and no check against a fixed set of values is made here.
        ''' </summary>
        Public Property RiepStp() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.RiepStpColumn), dtIMP_088.RiepStpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.RiepStpColumn), value, dtIMP_088.RiepStpColumn.ColumnName)
            End Set
        End Property
        
        Public Property UnicoStp() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.UnicoStpColumn), dtIMP_088.UnicoStpColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.UnicoStpColumn), value, dtIMP_088.UnicoStpColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Filler13 is a String like Filler04 to Filler12, even though it is declared after RiepStp
        ''' and UnicoStp rather than with the other fillers.
        ''' </summary>
        Public Property Filler13() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.Filler13Column), dtIMP_088.Filler13Column.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.Filler13Column), value, dtIMP_088.Filler13Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' R_Terreni and R_Fabbricati are held as text like the C_Old group. Summing them needs
        ''' parsing first, because concatenating two strings such as "100" and "250" gives "100250",
        ''' not 350.
        ''' </summary>
        Public Property R_Terreni() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_TerreniColumn), dtIMP_088.R_TerreniColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.R_TerreniColumn), value, dtIMP_088.R_TerreniColumn.ColumnName)
            End Set
        End Property
        
        Public Property R_Fabbricati() As String
            Get
                ' R_Fabbricati follows R_Terreni. The setter stores the caller's text without
                ' reconciling it with R_Terreni, and no other column is updated when either one
                ' changes.
                Return MyBase.GetFieldString(MyBase.Item(dtIMP_088.R_FabbricatiColumn), dtIMP_088.R_FabbricatiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(dtIMP_088.R_FabbricatiColumn), value, dtIMP_088.R_FabbricatiColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
