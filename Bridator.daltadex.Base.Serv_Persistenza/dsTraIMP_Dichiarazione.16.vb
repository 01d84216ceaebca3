' Exposes the cells of one _IMP_072Row as named, typed properties, paired as tax-code strings,
' Long amounts and a few Short flags. Every getter reads the raw cell through the DataRow indexer,
' using the column object from dtIMP_072, and hands it with the column name to a base-class helper
' chosen by the property type: GetFieldString, GetFieldShort or GetFieldlong. Every setter passes
' the current cell value, the new value and the column name to SetField. Each Long amount also has
' a read-only overload that forwards a bolNegative flag, whereas the plain getter always passes
' False. The properties keep no fields of their own, so they can be called in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IMP_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' The read-write form of an amount. Its getter hard-codes False for the last GetFieldlong
        ''' argument, so reading the flag-dependent form needs the overload with bolNegative.
        ''' </summary>
        Public Property VarAumVal32() As Long   'Variazione in aumento del periodo (valore)
            Get
                ' Me(column) is the DataRow indexer, so the raw value, which may be DBNull.Value,
                ' reaches GetFieldlong unconverted; reading a row in the Deleted state throws here
                ' before the helper runs.
                Return GetFieldlong(Me(dtIMP_072.VarAumVal32Column), dtIMP_072.VarAumVal32Column.ColumnName, False)
            End Get
            Set
                ' The current cell value is read first and passed with the new one, so this setter
                ' also fails on a Deleted row, and a column object not belonging to this row's
                ' table raises an ArgumentException from the indexer.
                SetField(Me(dtIMP_072.VarAumVal32Column), Value, dtIMP_072.VarAumVal32Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB overloads properties by parameter list, so row.VarAumVal32 binds to the read-write
        ''' form and row.VarAumVal32(True) binds here; being ReadOnly, this form cannot be the
        ''' target of an assignment.
        ''' </summary>
        Public ReadOnly Property VarAumVal32(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column as the plain property is read, so a value stored through
                ' VarAumVal32 is what this overload converts; only the flag given to GetFieldlong
                ' differs.
                Return GetFieldlong(Me(dtIMP_072.VarAumVal32Column), dtIMP_072.VarAumVal32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Codes go through GetFieldString and have no flag overload, because the negative-sign
        ''' argument exists only on the Long helper.
        ''' </summary>
        Public Property VarAumCod33() As String   'Variazione in aumento del periodo (codice tributo)
            Get
                ' GetFieldString receives the raw cell, so how a DBNull code is returned is left
                ' to that helper.
                Return GetFieldString(Me(dtIMP_072.VarAumCod33Column), dtIMP_072.VarAumCod33Column.ColumnName)
            End Get
            Set
                ' The string is not trimmed or checked here; whatever the caller assigns is passed
                ' unchanged to SetField.
                SetField(Me(dtIMP_072.VarAumCod33Column), Value, dtIMP_072.VarAumCod33Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' For example, row.VarAumVal33 and row.VarAumVal33(False) give the same result, since both
        ''' pass False, the same cell and the same column name to GetFieldlong.
        ''' </summary>
        Public Property VarAumVal33() As Long   'Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal33Column), dtIMP_072.VarAumVal33Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal33Column), Value, dtIMP_072.VarAumVal33Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True is the only way to get GetFieldlong called with its third argument set for
        ''' this amount; the stored cell is never altered by the read.
        ''' </summary>
        Public ReadOnly Property VarAumVal33(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal33Column), dtIMP_072.VarAumVal33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Same code/value pattern as 33; the code lives in its own column, so setting the code
        ''' does not touch VarAumVal34.
        ''' </summary>
        Public Property VarAumCod34() As String   'Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod34Column), dtIMP_072.VarAumCod34Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod34Column), Value, dtIMP_072.VarAumCod34Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Amounts are typed Long, so any narrowing or rounding of the stored cell is done inside
        ''' GetFieldlong, not here.
        ''' </summary>
        Public Property VarAumVal34() As Long   'Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal34Column), dtIMP_072.VarAumVal34Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal34Column), Value, dtIMP_072.VarAumVal34Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only companion of VarAumVal34, identical to the others apart from the column object
        ''' it indexes with.
        ''' </summary>
        Public ReadOnly Property VarAumVal34(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal34Column), dtIMP_072.VarAumVal34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The column object and the column name passed alongside it always come from the same
        ''' dtIMP_072 member, so renaming a column keeps the getter, setter and helper in step.
        ''' </summary>
        Public Property VarAumCod35() As String   'Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod35Column), dtIMP_072.VarAumCod35Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod35Column), Value, dtIMP_072.VarAumCod35Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Value half of the pair started by VarAumCod35, read and written through
        ''' VarAumVal35Column.
        ''' </summary>
        Public Property VarAumVal35() As Long   'Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal35Column), dtIMP_072.VarAumVal35Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal35Column), Value, dtIMP_072.VarAumVal35Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards bolNegative unchanged; for example VarAumVal35(True) reaches GetFieldlong with
        ''' True, while VarAumVal35 reaches it with False.
        ''' </summary>
        Public ReadOnly Property VarAumVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal35Column), dtIMP_072.VarAumVal35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here each property comment also carries a row label; the accessor code is
        ''' unchanged, only the columns differ.
        ''' </summary>
        Public Property VarAumCod39() As String   'Rigo IR-Q.14 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod39Column), dtIMP_072.VarAumCod39Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod39Column), Value, dtIMP_072.VarAumCod39Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its row label with VarAumCod39, so code and amount of that row sit in two
        ''' separate columns and are set by two separate assignments.
        ''' </summary>
        Public Property VarAumVal39() As Long   'Rigo IR-Q.14 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal39Column), dtIMP_072.VarAumVal39Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal39Column), Value, dtIMP_072.VarAumVal39Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag-forwarding read of VarAumVal39Column.
        ''' </summary>
        Public ReadOnly Property VarAumVal39(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal39Column), dtIMP_072.VarAumVal39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code column for the row labelled IR-Q.15, read via GetFieldString.
        ''' </summary>
        Public Property VarAumCod40() As String   'Rigo IR-Q.15 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod40Column), dtIMP_072.VarAumCod40Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod40Column), Value, dtIMP_072.VarAumCod40Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal40() As Long   'Rigo IR-Q.15 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal40Column), dtIMP_072.VarAumVal40Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal40Column), Value, dtIMP_072.VarAumVal40Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal40(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal40Column), dtIMP_072.VarAumVal40Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The row labelled IR-Q.16 has three members: this code, the Short flag below and
        ''' VarAumVal41.
        ''' </summary>
        Public Property VarAumCod41() As String   'Rigo IR-Q.16 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod41Column), dtIMP_072.VarAumCod41Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod41Column), Value, dtIMP_072.VarAumCod41Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag cells are typed Short and read through GetFieldShort, which takes no sign argument,
        ''' so no bolNegative overload exists for it.
        ''' </summary>
        Public Property Art106_c2_Flag() As Short   'Rigo IR-Q.16 - Campo articolo 106 comma 2 legge 73/2014.
            Get
                ' As with codes, the raw cell, possibly DBNull.Value, is handed to the helper and
                ' any default comes from GetFieldShort.
                Return GetFieldShort(Me(dtIMP_072.Art106_c2_FlagColumn), dtIMP_072.Art106_c2_FlagColumn.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.Art106_c2_FlagColumn), Value, dtIMP_072.Art106_c2_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Amount of the IR-Q.16 row; its plain getter passes False like every other plain amount
        ''' getter.
        ''' </summary>
        Public Property VarAumVal41() As Long   'Rigo IR-Q.16 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal41Column), dtIMP_072.VarAumVal41Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal41Column), Value, dtIMP_072.VarAumVal41Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only, flag-forwarding read of VarAumVal41Column.
        ''' </summary>
        Public ReadOnly Property VarAumVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal41Column), dtIMP_072.VarAumVal41Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' VarAumCod42 and VarAumCod43 carry the same row label, so one row owns two code/value
        ''' pairs, each in its own columns.
        ''' </summary>
        Public Property VarAumCod42() As String   'Rigo IR-Q.17 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod42Column), dtIMP_072.VarAumCod42Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod42Column), Value, dtIMP_072.VarAumCod42Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal42() As Long   'Rigo IR-Q.17 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal42Column), dtIMP_072.VarAumVal42Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal42Column), Value, dtIMP_072.VarAumVal42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal42Column), dtIMP_072.VarAumVal42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second code column of the IR-Q.17 row, independent of VarAumCod42.
        ''' </summary>
        Public Property VarAumCod43() As String   'Rigo IR-Q.17 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod43Column), dtIMP_072.VarAumCod43Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod43Column), Value, dtIMP_072.VarAumCod43Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal43() As Long   'Rigo IR-Q.17 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal43Column), dtIMP_072.VarAumVal43Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal43Column), Value, dtIMP_072.VarAumVal43Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal43(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal43Column), dtIMP_072.VarAumVal43Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Start of the IR-Q.18 row, which groups two code/value pairs plus FlagVarAumVal45.
        ''' </summary>
        Public Property VarAumCod44() As String   'Rigo IR-Q.18 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod44Column), dtIMP_072.VarAumCod44Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod44Column), Value, dtIMP_072.VarAumCod44Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal44() As Long   'Rigo IR-Q.18 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal44Column), dtIMP_072.VarAumVal44Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal44Column), Value, dtIMP_072.VarAumVal44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal44(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal44Column), dtIMP_072.VarAumVal44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second code column of IR-Q.18; the amount that follows also has a Short flag column of
        ''' its own.
        ''' </summary>
        Public Property VarAumCod45() As String   'Rigo IR-Q.18 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod45Column), dtIMP_072.VarAumCod45Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod45Column), Value, dtIMP_072.VarAumCod45Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Stored separately from VarAumVal45, so setting this flag leaves the amount cell as it
        ''' was, and the reverse.
        ''' </summary>
        Public Property FlagVarAumVal45() As Short   'Rigo IR-Q.18 - Flag di variazione in aumento del periodo (valore)
            Get
                ' Read through GetFieldShort, like Art106_c2_Flag, with no negative-sign variant.
                Return GetFieldShort(Me(dtIMP_072.FlagVarAumVal45Column), dtIMP_072.FlagVarAumVal45Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.FlagVarAumVal45Column), Value, dtIMP_072.FlagVarAumVal45Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Amount paired with FlagVarAumVal45; reading it never consults that flag, since only the
        ''' VarAumVal45Column cell is passed to GetFieldlong.
        ''' </summary>
        Public Property VarAumVal45() As Long   'Rigo IR-Q.18 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal45Column), dtIMP_072.VarAumVal45Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal45Column), Value, dtIMP_072.VarAumVal45Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The bolNegative passed here comes from the caller, not from FlagVarAumVal45; the two are
        ''' not linked in this accessor.
        ''' </summary>
        Public ReadOnly Property VarAumVal45(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal45Column), dtIMP_072.VarAumVal45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Row IR-Q.19 again holds two code/value pairs, columns 46 and 47.
        ''' </summary>
        Public Property VarAumCod46() As String   'Rigo IR-Q.19 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod46Column), dtIMP_072.VarAumCod46Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod46Column), Value, dtIMP_072.VarAumCod46Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal46() As Long   'Rigo IR-Q.19 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal46Column), dtIMP_072.VarAumVal46Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal46Column), Value, dtIMP_072.VarAumVal46Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal46(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal46Column), dtIMP_072.VarAumVal46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Second code column of IR-Q.19.
        ''' </summary>
        Public Property VarAumCod47() As String   'Rigo IR-Q.19 - Variazione in aumento del periodo (codice tributo)
            Get
                Return GetFieldString(Me(dtIMP_072.VarAumCod47Column), dtIMP_072.VarAumCod47Column.ColumnName)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumCod47Column), Value, dtIMP_072.VarAumCod47Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal47() As Long   'Rigo IR-Q.19 - Variazione in aumento del periodo (valore)
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal47Column), dtIMP_072.VarAumVal47Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtIMP_072.VarAumVal47Column), Value, dtIMP_072.VarAumVal47Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal47(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIMP_072.VarAumVal47Column), dtIMP_072.VarAumVal47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Code column for the row labelled IR-Q.20, with the same getter and setter pattern as the
        ''' other codes.
        ''' </summary>
        Public Property VarAumCod48() As String   'Rigo IR-Q.20 - Variazione in aumento del periodo (codice tributo)
            Get
                ' Reads VarAumCod48Column through GetFieldString, as every code getter does.
                Return GetFieldString(Me(dtIMP_072.VarAumCod48Column), dtIMP_072.VarAumCod48Column.ColumnName)
            End Get
            Set
                ' Passes the existing VarAumCod48 cell and the new string to SetField under that
                ' column's name.
                SetField(Me(dtIMP_072.VarAumCod48Column), Value, dtIMP_072.VarAumCod48Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
