' Gives typed access to the cells of one row of the ds740_086 data set, reaching each column
' object through dt740_086. Every getter hands the current cell value and the column's name to an
' inherited helper: GetFieldShort, GetFieldDec or GetFieldString. Every setter hands the cell
' value, the new value and the name to SetField. Decimal columns come as a read-write property
' plus a read-only overload that forwards a bolNegative flag to GetFieldDec. CalcTot is the only
' setter that checks its input, and it accepts only 0, 1 or 2.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.Common
Imports System.Xml.Serialization


Partial Public Class ds740_086
  Inherits DataSetBase


  Partial Public Class _740_086Row
    Inherits DataRowBase

    ''' <summary>
    ''' Each Int16 accessor from here to D_NumModNR follows one pattern, so any conversion, null
    ''' handling or change tracking sits in GetFieldShort and SetField rather than in this class.
    ''' The column name is read from the column object, so renaming a column in the table definition
    ''' needs no edit here.
    ''' </summary>
    Public Property D_NumModRH() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRHColumn), dt740_086.D_NumModRHColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRHColumn), value, dt740_086.D_NumModRHColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModCE() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModCEColumn), dt740_086.D_NumModCEColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModCEColumn), value, dt740_086.D_NumModCEColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModTR() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModTRColumn), dt740_086.D_NumModTRColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModTRColumn), value, dt740_086.D_NumModTRColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRL() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRLColumn), dt740_086.D_NumModRLColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRLColumn), value, dt740_086.D_NumModRLColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRM() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRMColumn), dt740_086.D_NumModRMColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRMColumn), value, dt740_086.D_NumModRMColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRQ() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRQColumn), dt740_086.D_NumModRQColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRQColumn), value, dt740_086.D_NumModRQColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRR() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRRColumn), dt740_086.D_NumModRRColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRRColumn), value, dt740_086.D_NumModRRColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRS() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRSColumn), dt740_086.D_NumModRSColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRSColumn), value, dt740_086.D_NumModRSColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRT() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRTColumn), dt740_086.D_NumModRTColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRTColumn), value, dt740_086.D_NumModRTColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRU() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRUColumn), dt740_086.D_NumModRUColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRUColumn), value, dt740_086.D_NumModRUColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRW() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRWColumn), dt740_086.D_NumModRWColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRWColumn), value, dt740_086.D_NumModRWColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModFC() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModFCColumn), dt740_086.D_NumModFCColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModFCColumn), value, dt740_086.D_NumModFCColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModAC() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModACColumn), dt740_086.D_NumModACColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModACColumn), value, dt740_086.D_NumModACColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModVO() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModVOColumn), dt740_086.D_NumModVOColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModVOColumn), value, dt740_086.D_NumModVOColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModDI() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModDIColumn), dt740_086.D_NumModDIColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModDIColumn), value, dt740_086.D_NumModDIColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModLC() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModLCColumn), dt740_086.D_NumModLCColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModLCColumn), value, dt740_086.D_NumModLCColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModLM() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModLMColumn), dt740_086.D_NumModLMColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModLMColumn), value, dt740_086.D_NumModLMColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' This accessor works like the other NumMod accessors despite its longer suffix. The column
    ''' object and the name passed with it must come from the same dt740_086 member in both getter
    ''' and setter, or the name handed to the helper would not match the cell being read or written.
    ''' </summary>
    Public Property D_NumModIVSCollab() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModIVSCollabColumn), dt740_086.D_NumModIVSCollabColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModIVSCollabColumn), value, dt740_086.D_NumModIVSCollabColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModRN() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModRNColumn), dt740_086.D_NumModRNColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModRNColumn), value, dt740_086.D_NumModRNColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModStudi() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModStudiColumn), dt740_086.D_NumModStudiColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModStudiColumn), value, dt740_086.D_NumModStudiColumn.ColumnName)
      End Set
    End Property


    Public Property D_NumModNR() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.D_NumModNRColumn), dt740_086.D_NumModNRColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        SetField(Me(dt740_086.D_NumModNRColumn), value, dt740_086.D_NumModNRColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Decimal columns come in pairs. This read-write form always passes False as the flag, so
    ''' reading D_Totale is the same as reading D_Totale(False).
    ''' </summary>
    Public Property D_Totale() As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.D_TotaleColumn), dt740_086.D_TotaleColumn.ColumnName, False)
      End Get
      Set(ByVal value As System.Decimal)
        SetField(Me(dt740_086.D_TotaleColumn), value, dt740_086.D_TotaleColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload differs only by its parameter and has no setter. The caller's flag goes
    ''' straight to GetFieldDec, which decides what it means, while writes still go through the
    ''' parameterless D_Totale.
    ''' </summary>
    Public ReadOnly Property D_Totale(bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.D_TotaleColumn), dt740_086.D_TotaleColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Unlike every other setter in the class, this one validates the value before storing it.
    ''' </summary>
    Public Property CalcTot() As System.Int16
      Get
        Return GetFieldShort(Me(dt740_086.CalcTotColumn), dt740_086.CalcTotColumn.ColumnName)
      End Get
      Set(ByVal value As System.Int16)
        ' Membership is tested by substring search on the value's text. Traced for Int16 input: 0,
        ' 1 and 2 match, every two-character slice of the pattern contains a pipe that no number's
        ' text has, and -1, 10 or 12 are not substrings, so exactly 0, 1 and 2 pass. A multi-digit
        ' code added to the pattern would also let its digits through; adding 13 would make 3
        ' pass.
        If Not "0|1|2".Contains(value.ToString) Then
          ' A rejected value is reported in a modal message box naming the value and the column,
          ' and the setter does not return until the box is closed.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcTot della tabella 740_086", value.ToString))
          ' The setter leaves without calling SetField and without raising an error, so the cell
          ' keeps its old value and the caller gets no sign that the write was refused. For
          ' example, setting 5 leaves a stored 1 as 1.
          Exit Property
        End If
        SetField(Me(dt740_086.CalcTotColumn), value, dt740_086.CalcTotColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' MaxComp uses the same pairing as D_Totale, and its parameterless getter fixes the flag to
    ''' False.
    ''' </summary>
    Public Property MaxComp() As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.MaxCompColumn), dt740_086.MaxCompColumn.ColumnName, False)
      End Get
      Set(ByVal value As System.Decimal)
        SetField(Me(dt740_086.MaxCompColumn), value, dt740_086.MaxCompColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property MaxComp(bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.MaxCompColumn), dt740_086.MaxCompColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' String columns go through GetFieldString and have no flagged overload. The setter passes the
    ''' string to SetField as given, with no length or content check in this class.
    ''' </summary>
    Public Property Comp_A() As System.String
      Get
        Return GetFieldString(Me(dt740_086.Comp_AColumn), dt740_086.Comp_AColumn.ColumnName)
      End Get
      Set(ByVal value As System.String)
        SetField(Me(dt740_086.Comp_AColumn), value, dt740_086.Comp_AColumn.ColumnName)
      End Set
    End Property


    Public Property Comp_B() As System.String
      Get
        Return GetFieldString(Me(dt740_086.Comp_BColumn), dt740_086.Comp_BColumn.ColumnName)
      End Get
      Set(ByVal value As System.String)
        SetField(Me(dt740_086.Comp_BColumn), value, dt740_086.Comp_BColumn.ColumnName)
      End Set
    End Property


    Public Property Comp_C() As System.String
      Get
        Return GetFieldString(Me(dt740_086.Comp_CColumn), dt740_086.Comp_CColumn.ColumnName)
      End Get
      Set(ByVal value As System.String)
        SetField(Me(dt740_086.Comp_CColumn), value, dt740_086.Comp_CColumn.ColumnName)
      End Set
    End Property


    Public Property Comp_D() As System.String
      Get
        Return GetFieldString(Me(dt740_086.Comp_DColumn), dt740_086.Comp_DColumn.ColumnName)
      End Get
      Set(ByVal value As System.String)
        SetField(Me(dt740_086.Comp_DColumn), value, dt740_086.Comp_DColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Compenso and Pagato are read like D_Totale. A caller who wants the flagged reading must call
    ''' the overload explicitly, because the default form always passes False.
    ''' </summary>
    Public Property Compenso() As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.CompensoColumn), dt740_086.CompensoColumn.ColumnName, False)
      End Get
      Set(ByVal value As System.Decimal)
        SetField(Me(dt740_086.CompensoColumn), value, dt740_086.CompensoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Compenso(bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.CompensoColumn), dt740_086.CompensoColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Pagato() As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.PagatoColumn), dt740_086.PagatoColumn.ColumnName, False)
      End Get
      Set(ByVal value As System.Decimal)
        SetField(Me(dt740_086.PagatoColumn), value, dt740_086.PagatoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Pagato(bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.PagatoColumn), dt740_086.PagatoColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The last two Decimal pairs follow the same scheme. Their column names differ by a single
    ''' letter (A_ICIAcc, A_ICIIAcc), so each accessor must keep its own column object in the
    ''' getter, the setter and the overload.
    ''' </summary>
    Public Property A_ICIAcc() As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.A_ICIAccColumn), dt740_086.A_ICIAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As System.Decimal)
        SetField(Me(dt740_086.A_ICIAccColumn), value, dt740_086.A_ICIAccColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property A_ICIAcc(bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.A_ICIAccColumn), dt740_086.A_ICIAccColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property A_ICIIAcc() As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.A_ICIIAccColumn), dt740_086.A_ICIIAccColumn.ColumnName, False)
      End Get
      Set(ByVal value As System.Decimal)
        SetField(Me(dt740_086.A_ICIIAccColumn), value, dt740_086.A_ICIIAccColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Like the other flagged overloads, this one has no setter, so the flag affects reads only.
    ''' </summary>
    Public ReadOnly Property A_ICIIAcc(bolNegative As Boolean) As System.Decimal
      Get
        Return GetFieldDec(Me(dt740_086.A_ICIIAccColumn), dt740_086.A_ICIIAccColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
