' Exposes the columns of one row of the typed table reached through dt740_221 as named, typed
' properties, so callers read and write fields without indexing the row themselves. Every getter
' fetches the row's current cell through the default indexer, using the DataColumn object supplied
' by dt740_221. It passes that cell and the column's name to a helper inherited from DataRowBase:
' GetFieldString for text, GetFieldShort for counts and GetFieldDec for amounts. Every setter
' sends the current cell, the new value and the column name to the inherited SetField, so all
' writes share one path. With Option Strict Off, any conversion between a helper's result and a
' property's declared type happens implicitly, so a mismatch surfaces only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' CognomeR sets the pattern for every String property here. The cell is looked up by its
        ''' DataColumn object rather than by a name string, and the column name travels separately
        ''' as the last argument. So what a DBNull or empty cell comes back as is decided inside
        ''' GetFieldString, not in this property.
        ''' </summary>
        Public Property CognomeR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.CognomeRColumn), Me.dt740_221.CognomeRColumn.ColumnName)
            End Get
            Set
                ' Me(column) is evaluated as the first argument before SetField runs. The helper
                ' therefore receives the cell's previous content alongside the new value and the
                ' column name, and any comparison of old and new values is done there.
                Me.SetField(Me(Me.dt740_221.CognomeRColumn), value, Me.dt740_221.CognomeRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.NomeRColumn), Me.dt740_221.NomeRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.NomeRColumn), value, Me.dt740_221.NomeRColumn.ColumnName)
            End Set
        End Property
        
        Public Property SessoR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.SessoRColumn), Me.dt740_221.SessoRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.SessoRColumn), value, Me.dt740_221.SessoRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The birth date column is read and written as a String. Nothing in this property parses
        ''' or checks its format, so whatever text is assigned reaches SetField as given.
        ''' </summary>
        Public Property DatNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.DatNasRColumn), Me.dt740_221.DatNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.DatNasRColumn), value, Me.dt740_221.DatNasRColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.CodComNasRColumn), Me.dt740_221.CodComNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.CodComNasRColumn), value, Me.dt740_221.CodComNasRColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.ComNasRColumn), Me.dt740_221.ComNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.ComNasRColumn), value, Me.dt740_221.ComNasRColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProNasR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.ProNasRColumn), Me.dt740_221.ProNasRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.ProNasRColumn), value, Me.dt740_221.ProNasRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other String property in this row, CodFisEstR applies no length, case or
        ''' pattern check of its own. Any validation rests with SetField or with the column
        ''' definition in dt740_221.
        ''' </summary>
        Public Property CodFisEstR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.CodFisEstRColumn), Me.dt740_221.CodFisEstRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.CodFisEstRColumn), value, Me.dt740_221.CodFisEstRColumn.ColumnName)
            End Set
        End Property
        
        Public Property LocResR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LocResRColumn), Me.dt740_221.LocResRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LocResRColumn), value, Me.dt740_221.LocResRColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndEstR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.IndEstRColumn), Me.dt740_221.IndEstRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.IndEstRColumn), value, Me.dt740_221.IndEstRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' NonResSchumi uses the same String getter and setter pair as the neighbouring fields,
        ''' with its column taken from NonResSchumiColumn on dt740_221.
        ''' </summary>
        Public Property NonResSchumi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.NonResSchumiColumn), Me.dt740_221.NonResSchumiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.NonResSchumiColumn), value, Me.dt740_221.NonResSchumiColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodEstR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.CodEstRColumn), Me.dt740_221.CodEstRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.CodEstRColumn), value, Me.dt740_221.CodEstRColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The parameterless read of a Decimal column always passes False as the bolNegative
        ''' argument of GetFieldDec. So LD1_RedTempoIndet and LD1_RedTempoIndet(False) return the
        ''' same value, and only this form can be assigned.
        ''' </summary>
        Public Property LD1_RedTempoIndet As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD1_RedTempoIndetColumn), Me.dt740_221.LD1_RedTempoIndetColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD1_RedTempoIndetColumn), value, Me.dt740_221.LD1_RedTempoIndetColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows this property to share its name with the one above because the two differ by
        ''' the Boolean parameter. It is ReadOnly, so a caller can read with bolNegative set to True
        ''' but must still write through the parameterless form.
        ''' </summary>
        Public ReadOnly Property LD1_RedTempoIndet(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD1_RedTempoIndetColumn), Me.dt740_221.LD1_RedTempoIndetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The setter hands the Decimal to SetField without rounding, clamping or sign checks in
        ''' this class, so a negative amount is passed on exactly as given.
        ''' </summary>
        Public Property LD2_RedTempoDet As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD2_RedTempoDetColumn), Me.dt740_221.LD2_RedTempoDetColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD2_RedTempoDetColumn), value, Me.dt740_221.LD2_RedTempoDetColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Calling LD2_RedTempoDet(True) only forwards True to GetFieldDec. How that flag changes
        ''' the returned amount is decided in the helper, not here.
        ''' </summary>
        Public ReadOnly Property LD2_RedTempoDet(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD2_RedTempoDetColumn), Me.dt740_221.LD2_RedTempoDetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LD3_RedPens repeats the Decimal pair: the plain getter passes False, the setter goes
        ''' through SetField, and the overload below forwards the caller's flag.
        ''' </summary>
        Public Property LD3_RedPens As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD3_RedPensColumn), Me.dt740_221.LD3_RedPensColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD3_RedPensColumn), value, Me.dt740_221.LD3_RedPensColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD3_RedPens(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD3_RedPensColumn), Me.dt740_221.LD3_RedPensColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads of LD4_AltRedAss pass the cell and column name exactly as the other Decimal
        ''' properties do. Code that totals several of these columns gets consistent handling of
        ''' empty cells from the shared GetFieldDec.
        ''' </summary>
        Public Property LD4_AltRedAss As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD4_AltRedAssColumn), Me.dt740_221.LD4_AltRedAssColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD4_AltRedAssColumn), value, Me.dt740_221.LD4_AltRedAssColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD4_AltRedAss(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD4_AltRedAssColumn), Me.dt740_221.LD4_AltRedAssColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' For LD5_AssPerCon, the plain read and the read with bolNegative set to False go through
        ''' identical calls, so the two can be swapped freely.
        ''' </summary>
        Public Property LD5_AssPerCon As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD5_AssPerConColumn), Me.dt740_221.LD5_AssPerConColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD5_AssPerConColumn), value, Me.dt740_221.LD5_AssPerConColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD5_AssPerCon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD5_AssPerConColumn), Me.dt740_221.LD5_AssPerConColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Day counts are Short and have no bolNegative overload, unlike the Decimal columns.
        ''' Assigning a number above 32767 fails in the implicit conversion to Short with an
        ''' OverflowException before SetField is reached.
        ''' </summary>
        Public Property LD6_GGLavDip() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LD6_GGLavDipColumn), Me.dt740_221.LD6_GGLavDipColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD6_GGLavDipColumn), value, Me.dt740_221.LD6_GGLavDipColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LD7_GGPens follows the same Short read and write path as LD6_GGLavDip, with
        ''' GetFieldShort on read and SetField on write.
        ''' </summary>
        Public Property LD7_GGPens() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LD7_GGPensColumn), Me.dt740_221.LD7_GGPensColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD7_GGPensColumn), value, Me.dt740_221.LD7_GGPensColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LD8_DatIni and LD9_DatFin are Strings like DatNasR. Comparing them with ordinary string
        ''' operators orders them as text, not as dates, unless the caller parses them first.
        ''' </summary>
        Public Property LD8_DatIni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LD8_DatIniColumn), Me.dt740_221.LD8_DatIniColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD8_DatIniColumn), value, Me.dt740_221.LD8_DatIniColumn.ColumnName)
            End Set
        End Property
        
        Public Property LD9_DatFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LD9_DatFinColumn), Me.dt740_221.LD9_DatFinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD9_DatFinColumn), value, Me.dt740_221.LD9_DatFinColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LD10_InForza3112 is held as text through GetFieldString. The property itself does not
        ''' restrict which strings may be stored.
        ''' </summary>
        Public Property LD10_InForza3112() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LD10_InForza3112Column), Me.dt740_221.LD10_InForza3112Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD10_InForza3112Column), value, Me.dt740_221.LD10_InForza3112Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LD11_PeriodiPart is a Short like the day counts, so it has only the single read and
        ''' write form and is subject to the same 32767 limit on assignment.
        ''' </summary>
        Public Property LD11_PeriodiPart() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LD11_PeriodiPartColumn), Me.dt740_221.LD11_PeriodiPartColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD11_PeriodiPartColumn), value, Me.dt740_221.LD11_PeriodiPartColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' LD12_ReddErogFr keeps the Decimal pair shape. The plain read passes False, and the
        ''' indexed read below passes whatever flag the caller supplies.
        ''' </summary>
        Public Property LD12_ReddErogFr As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD12_ReddErogFrColumn), Me.dt740_221.LD12_ReddErogFrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD12_ReddErogFrColumn), value, Me.dt740_221.LD12_ReddErogFrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD12_ReddErogFr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD12_ReddErogFrColumn), Me.dt740_221.LD12_ReddErogFrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LD21_Rit reads through GetFieldDec with False and writes through SetField. Changing the
        ''' column it maps to means editing every LD21_RitColumn reference in both the getter and
        ''' the setter, plus the overload.
        ''' </summary>
        Public Property LD21_Rit As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD21_RitColumn), Me.dt740_221.LD21_RitColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD21_RitColumn), value, Me.dt740_221.LD21_RitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD21_Rit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD21_RitColumn), Me.dt740_221.LD21_RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LD22_AddReg, LD23_AddRegTrat and LD24_AddRegRappCess are three separate columns with
        ''' identical Decimal handling. A property edited for one of them does not affect the
        ''' others.
        ''' </summary>
        Public Property LD22_AddReg As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD22_AddRegColumn), Me.dt740_221.LD22_AddRegColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD22_AddRegColumn), value, Me.dt740_221.LD22_AddRegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD22_AddReg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD22_AddRegColumn), Me.dt740_221.LD22_AddRegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' In LD23_AddRegTrat, the getter and the setter both name LD23_AddRegTratColumn twice,
        ''' once for the cell lookup and once for its ColumnName. Both references must point at the
        ''' same column, or the helper would get one column's value labelled with another's name.
        ''' </summary>
        Public Property LD23_AddRegTrat As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD23_AddRegTratColumn), Me.dt740_221.LD23_AddRegTratColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD23_AddRegTratColumn), value, Me.dt740_221.LD23_AddRegTratColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD23_AddRegTrat(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD23_AddRegTratColumn), Me.dt740_221.LD23_AddRegTratColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LD24_AddRegRappCess follows the same Decimal pair shape, with False passed on the plain
        ''' read and assignments allowed only through this parameterless form.
        ''' </summary>
        Public Property LD24_AddRegRappCess As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD24_AddRegRappCessColumn), Me.dt740_221.LD24_AddRegRappCessColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD24_AddRegRappCessColumn), value, Me.dt740_221.LD24_AddRegRappCessColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD24_AddRegRappCess(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD24_AddRegRappCessColumn), Me.dt740_221.LD24_AddRegRappCessColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' LD25_AddComSalOld is the last Decimal pair in the row and follows the same rules: False
        ''' on the plain read, writes through SetField.
        ''' </summary>
        Public Property LD25_AddComSalOld As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD25_AddComSalOldColumn), Me.dt740_221.LD25_AddComSalOldColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt740_221.LD25_AddComSalOldColumn), value, Me.dt740_221.LD25_AddComSalOldColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property LD25_AddComSalOld(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flagged read of LD25_AddComSalOld forwards bolNegative unchanged to
                ' GetFieldDec, just as every other indexed overload in this class does.
                Return Me.GetFieldDec(Me(Me.dt740_221.LD25_AddComSalOldColumn), Me.dt740_221.LD25_AddComSalOldColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
