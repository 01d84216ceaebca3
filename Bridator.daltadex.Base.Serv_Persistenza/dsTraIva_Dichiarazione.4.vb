' Exposes the cells of one table row as typed properties, for a row class that inherits
' DataRowBase. Each getter reads its cell through Me.Item, using a column object taken from
' dtIVA_001, and passes that value with the column's name to GetFieldString or GetFieldShort. Each
' setter passes the current cell, the new value and the same name to SetField. Every access looks
' the column up again on dtIVA_001, so all properties depend on that one reference and the row
' caches nothing. Because the classes are Partial, the compiler merges these members with any
' other Partial declarations of the same types.
Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Every accessor in this class has the same shape. The reader gets the raw cell value and
        ''' the column name, but not the column object, so any checking or reporting it does can
        ''' only be keyed by that name.
        ''' </summary>
        Public Property DesEstD() As String
            Get
                ' If dtIVA_001 is Nothing, evaluating DesEstDColumn throws NullReferenceException
                ' before GetFieldString runs. No accessor here guards against that, so every
                ' property fails the same way on such a row.
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DesEstDColumn), Me.dtIVA_001.DesEstDColumn.ColumnName)
            End Get
            Set
                ' Me.Item(...) is an indexed property passed as an argument. If SetField declares
                ' that parameter ByRef, Visual Basic copies the result back into the cell after
                ' the call; otherwise SetField receives only a copy of the current value.
                Me.SetField(Me.Item(Me.dtIVA_001.DesEstDColumn), value, Me.dtIVA_001.DesEstDColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The column is not cached in the row. Get and set each read StatoFedDColumn again, so the
        ''' property always targets whatever column object dtIVA_001 exposes at the moment of the
        ''' call.
        ''' </summary>
        Public Property StatoFedD() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.StatoFedDColumn), Me.dtIVA_001.StatoFedDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.StatoFedDColumn), value, Me.dtIVA_001.StatoFedDColumn.ColumnName)
            End Set
        End Property
        
        Public Property LocResD() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.LocResDColumn), Me.dtIVA_001.LocResDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.LocResDColumn), value, Me.dtIVA_001.LocResDColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndEstD() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.IndEstDColumn), Me.dtIVA_001.IndEstDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.IndEstDColumn), value, Me.dtIVA_001.IndEstDColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The property is declared String, not Date, so the accessor does no date parsing and
        ''' returns the stored text unchanged. Comparisons on it follow string order: if the text
        ''' begins with the day, "02/01" sorts after "01/12".
        ''' </summary>
        Public Property DatNomina() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatNominaColumn), Me.dtIVA_001.DatNominaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.DatNominaColumn), value, Me.dtIVA_001.DatNominaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ScaForn() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ScaFornColumn), Me.dtIVA_001.ScaFornColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.ScaFornColumn), value, Me.dtIVA_001.ScaFornColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndFisF() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.IndFisFColumn), Me.dtIVA_001.IndFisFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.IndFisFColumn), value, Me.dtIVA_001.IndFisFColumn.ColumnName)
            End Set
        End Property
        
        Public Property CapFisF() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CapFisFColumn), Me.dtIVA_001.CapFisFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CapFisFColumn), value, Me.dtIVA_001.CapFisFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodComFisF, ComFisF and ProFisF are three independent columns, each read and written on
        ''' its own. Nothing here keeps the code consistent with the matching name, so a caller that
        ''' changes one must update the others itself.
        ''' </summary>
        Public Property CodComFisF() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodComFisFColumn), Me.dtIVA_001.CodComFisFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CodComFisFColumn), value, Me.dtIVA_001.CodComFisFColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComFisF() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ComFisFColumn), Me.dtIVA_001.ComFisFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.ComFisFColumn), value, Me.dtIVA_001.ComFisFColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProFisF() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ProFisFColumn), Me.dtIVA_001.ProFisFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.ProFisFColumn), value, Me.dtIVA_001.ProFisFColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The value is held as String rather than Boolean, so the accessor performs no True/False
        ''' conversion. Whatever text the column stores is returned as is, and the meaning of each
        ''' value rests with the code that reads it.
        ''' </summary>
        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.NonInviareMailColumn), Me.dtIVA_001.NonInviareMailColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.NonInviareMailColumn), value, Me.dtIVA_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The four MailInviata properties map to four separate columns. Setting one of them never
        ''' touches the other three through these accessors, so any rule linking them must be
        ''' enforced by the caller.
        ''' </summary>
        Public Property MailInviataDich() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.MailInviataDichColumn), Me.dtIVA_001.MailInviataDichColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.MailInviataDichColumn), value, Me.dtIVA_001.MailInviataDichColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviata26LP() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.MailInviata26LPColumn), Me.dtIVA_001.MailInviata26LPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.MailInviata26LPColumn), value, Me.dtIVA_001.MailInviata26LPColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataTrasSog() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.MailInviataTrasSogColumn), Me.dtIVA_001.MailInviataTrasSogColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.MailInviataTrasSogColumn), value, Me.dtIVA_001.MailInviataTrasSogColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataImpTel() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.MailInviataImpTelColumn), Me.dtIVA_001.MailInviataImpTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.MailInviataImpTelColumn), value, Me.dtIVA_001.MailInviataImpTelColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is one of the two Short properties, and it goes through GetFieldShort, so values
        ''' are limited to -32768..32767. A caller compiled with Option Strict Off that assigns an
        ''' Integer such as 40000 compiles, then throws OverflowException at run time.
        ''' </summary>
        Public Property StampaScar() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_001.StampaScarColumn), Me.dtIVA_001.StampaScarColumn.ColumnName)
            End Get
            Set
                ' Here SetField receives a Short, while the other setters pass a String, through
                ' the same three-argument call. Any type handling between the value and the column
                ' therefore happens inside SetField, not in this property.
                Me.SetField(Me.Item(Me.dtIVA_001.StampaScarColumn), value, Me.dtIVA_001.StampaScarColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodAnaIncColumn), Me.dtIVA_001.CodAnaIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CodAnaIncColumn), value, Me.dtIVA_001.CodAnaIncColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The date and the time for this change are kept in two separate String columns,
        ''' DatVarCarInc and OraVarCarInc. Writing one without the other leaves a pair that no
        ''' longer describes a single moment, and nothing in these accessors links them.
        ''' </summary>
        Public Property DatVarCarInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatVarCarIncColumn), Me.dtIVA_001.DatVarCarIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.DatVarCarIncColumn), value, Me.dtIVA_001.DatVarCarIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarCarInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.OraVarCarIncColumn), Me.dtIVA_001.OraVarCarIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.OraVarCarIncColumn), value, Me.dtIVA_001.OraVarCarIncColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This second date/time pair is independent of the first: writing DatVarAnaInc or
        ''' OraVarAnaInc leaves DatVarCarInc and OraVarCarInc unchanged. Callers must choose the
        ''' right pair explicitly.
        ''' </summary>
        Public Property DatVarAnaInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatVarAnaIncColumn), Me.dtIVA_001.DatVarAnaIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.DatVarAnaIncColumn), value, Me.dtIVA_001.DatVarAnaIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarAnaInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.OraVarAnaIncColumn), Me.dtIVA_001.OraVarAnaIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.OraVarAnaIncColumn), value, Me.dtIVA_001.OraVarAnaIncColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The text passes through unchanged. Any trimming, case folding or length limit, if one
        ''' exists, is applied by SetField or the column definition, not by this property.
        ''' </summary>
        Public Property CodFisInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodFisIncColumn), Me.dtIVA_001.CodFisIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CodFisIncColumn), value, Me.dtIVA_001.CodFisIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CognomeIncColumn), Me.dtIVA_001.CognomeIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CognomeIncColumn), value, Me.dtIVA_001.CognomeIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.NomeIncColumn), Me.dtIVA_001.NomeIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.NomeIncColumn), value, Me.dtIVA_001.NomeIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property SessoInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.SessoIncColumn), Me.dtIVA_001.SessoIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.SessoIncColumn), value, Me.dtIVA_001.SessoIncColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with DatNomina, no parsing happens here. This property stores an empty or malformed
        ''' date text without raising an error and returns it the same way.
        ''' </summary>
        Public Property DatNasInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.DatNasIncColumn), Me.dtIVA_001.DatNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.DatNasIncColumn), value, Me.dtIVA_001.DatNasIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComNasInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodComNasIncColumn), Me.dtIVA_001.CodComNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CodComNasIncColumn), value, Me.dtIVA_001.CodComNasIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComNasInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ComNasIncColumn), Me.dtIVA_001.ComNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.ComNasIncColumn), value, Me.dtIVA_001.ComNasIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProNasInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ProNasIncColumn), Me.dtIVA_001.ProNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.ProNasIncColumn), value, Me.dtIVA_001.ProNasIncColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the second Short property. If the column is changed to another numeric type,
        ''' GetFieldShort and the declared Short must be changed together, or reads will be narrowed
        ''' or fail with a conversion error.
        ''' </summary>
        Public Property TipoSoggInc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_001.TipoSoggIncColumn), Me.dtIVA_001.TipoSoggIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.TipoSoggIncColumn), value, Me.dtIVA_001.TipoSoggIncColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodComResInc, ComResInc and ProResInc form a trio like CodComFisF: three separate
        ''' columns with no cross-checking between code and name in these accessors.
        ''' </summary>
        Public Property CodComResInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CodComResIncColumn), Me.dtIVA_001.CodComResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CodComResIncColumn), value, Me.dtIVA_001.CodComResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComResInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ComResIncColumn), Me.dtIVA_001.ComResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.ComResIncColumn), value, Me.dtIVA_001.ComResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProResInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.ProResIncColumn), Me.dtIVA_001.ProResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.ProResIncColumn), value, Me.dtIVA_001.ProResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndResInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.IndResIncColumn), Me.dtIVA_001.IndResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.IndResIncColumn), value, Me.dtIVA_001.IndResIncColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' To add a column, write another property of this shape. Use the matching Column member of
        ''' dtIVA_001, and choose GetFieldString or GetFieldShort to fit the declared type, keeping
        ''' the getter and the setter on the same column.
        ''' </summary>
        Public Property CapResInc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dtIVA_001.CapResIncColumn), Me.dtIVA_001.CapResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtIVA_001.CapResIncColumn), value, Me.dtIVA_001.CapResIncColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
