Option Explicit On
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica740
    Inherits DataSetBase
    
    Partial Public Class _740_001Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The cell is located through the DataColumn object that dt740_001 exposes, not by looking
        ''' up a name string. The column name is passed only as the last argument to GetFieldString
        ''' and SetField. The same pattern holds for every String property of this row.
        ''' </summary>
        Public Property DatVarCiv() As String
            Get 
                ' The row indexer with a DataColumn reads the current version of the cell. It
                ' hands the raw object, which may be DBNull, to GetFieldString, and any conversion
                ' to String happens inside that helper. On a row that has been deleted, reading
                ' the current version throws DeletedRowInaccessibleException before the helper is
                ' reached.
                Return GetFieldString(Me(Me.dt740_001.DatVarCivColumn),Me.dt740_001.DatVarCivColumn.ColumnName)
            End Get
            Set(Value As String)
                ' Each setter passes the current cell content, the new value and the column name
                ' to SetField. Apart from EveNat and TipoApp, none of the setters in this row
                ' checks its value, so any string or Short is written as given.
                Me.SetField(Me(Me.dt740_001.DatVarCivColumn),value,Me.dt740_001.DatVarCivColumn.ColumnName)
            End Set
        End Property
        
        Public Property DomicilioNoRes() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.DomicilioNoResColumn),Me.dt740_001.DomicilioNoResColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.DomicilioNoResColumn),value,Me.dt740_001.DomicilioNoResColumn.ColumnName)
            End Set
        End Property
        
        Public Property VediIstruz() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.VediIstruzColumn),Me.dt740_001.VediIstruzColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.VediIstruzColumn),value,Me.dt740_001.VediIstruzColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Telefono, EMail and NumTelCel are three separate String columns. The row keeps no rule
        ''' between them, so a value written to one is never copied to, checked against or cleared
        ''' in the others.
        ''' </summary>
        Public Property Telefono() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.TelefonoColumn),Me.dt740_001.TelefonoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.TelefonoColumn),value,Me.dt740_001.TelefonoColumn.ColumnName)
            End Set
        End Property
        
        Public Property EMail() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.EMailColumn),Me.dt740_001.EMailColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.EMailColumn),value,Me.dt740_001.EMailColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumTelCel() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.NumTelCelColumn),Me.dt740_001.NumTelCelColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.NumTelCelColumn),value,Me.dt740_001.NumTelCelColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' EveNat reads through GetFieldShort rather than GetFieldString. Its setter turns the
        ''' Short into text before the list lookup. Short.ToString never adds leading zeros or a
        ''' plus sign, so the text match gives the same answer as a numeric one. 99 becomes "99" and
        ''' is found, 2 becomes "2" and is refused. Any negative number is refused because no entry
        ''' starts with a minus sign.
        ''' </summary>
        Public Property EveNat() As Short
            Get 
                ' The list check applies only to writes. A stored value outside 0, 1 and 99 that
                ' is already in the row is returned as it is.
                Return GetFieldShort(Me(Me.dt740_001.EveNatColumn),Me.dt740_001.EveNatColumn.ColumnName)
            End Get
            Set(Value As Short)
                'controlla che il valore inserito sia compreso nell'elenco
                If Array.IndexOf("0|1|99".Split("|"c), value.ToString) < 0 Then
                    ' Only 0, 1 and 99 are allowed for EveNat, the entries of the combo bound to
                    ' this column. The check compares the number's text form against the "0|1|99"
                    ' string rather than comparing numbers.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EveNat della tabella 740_001", value.ToString))
                    ' A refused value is never written and no exception reaches the caller. The
                    ' field keeps its previous content and only the message box tells the user, so
                    ' calling code cannot tell from the assignment that it was refused. MsgBox is
                    ' modal, so the assignment does not return until the box is dismissed.
                    Exit Property
                End If
                ' Reached only after the list check has passed.
                Me.SetField(Me(Me.dt740_001.EveNatColumn),value,Me.dt740_001.EveNatColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodComFis, ComFis and ProFis are written independently, and nothing in this row derives
        ''' one from another. Code that changes CodComFis must also set ComFis and ProFis itself if
        ''' the three are meant to agree.
        ''' </summary>
        Public Property CodComFis() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.CodComFisColumn),Me.dt740_001.CodComFisColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.CodComFisColumn),value,Me.dt740_001.CodComFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComFis() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.ComFisColumn),Me.dt740_001.ComFisColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.ComFisColumn),value,Me.dt740_001.ComFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProFis() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.ProFisColumn),Me.dt740_001.ProFisColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.ProFisColumn),value,Me.dt740_001.ProFisColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' FusioneComuniOld and FusioneComuni, further down, are two separate columns. Writing one
        ''' leaves the other as it was, and neither setter copies its value into the other.
        ''' </summary>
        Public Property FusioneComuniOld() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.FusioneComuniOldColumn),Me.dt740_001.FusioneComuniOldColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.FusioneComuniOldColumn),value,Me.dt740_001.FusioneComuniOldColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' CodReg and DesReg are stored separately. The setter of one never fills the other, so a
        ''' row can hold a CodReg with an empty or mismatched DesReg.
        ''' </summary>
        Public Property CodReg() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.CodRegColumn),Me.dt740_001.CodRegColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.CodRegColumn),value,Me.dt740_001.CodRegColumn.ColumnName)
            End Set
        End Property
        
        Public Property DesReg() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.DesRegColumn),Me.dt740_001.DesRegColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.DesRegColumn),value,Me.dt740_001.DesRegColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The second set of municipality fields is held in separate columns. Writing CodComFis2,
        ''' ComFis2 or ProFis2 leaves CodComFis, ComFis and ProFis unchanged, and the reverse also
        ''' holds.
        ''' </summary>
        Public Property CodComFis2() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.CodComFis2Column),Me.dt740_001.CodComFis2Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.CodComFis2Column),value,Me.dt740_001.CodComFis2Column.ColumnName)
            End Set
        End Property
        
        Public Property ComFis2() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.ComFis2Column),Me.dt740_001.ComFis2Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.ComFis2Column),value,Me.dt740_001.ComFis2Column.ColumnName)
            End Set
        End Property
        
        Public Property ProFis2() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.ProFis2Column),Me.dt740_001.ProFis2Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.ProFis2Column),value,Me.dt740_001.ProFis2Column.ColumnName)
            End Set
        End Property
        
        Public Property FusioneComuni() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.FusioneComuniColumn),Me.dt740_001.FusioneComuniColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.FusioneComuniColumn),value,Me.dt740_001.FusioneComuniColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' BarCas1 and BarCas2 are handled in exactly the same way, but no check keeps them in
        ''' step. Either can be set while the other is left untouched.
        ''' </summary>
        Public Property BarCas1() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.BarCas1Column),Me.dt740_001.BarCas1Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.BarCas1Column),value,Me.dt740_001.BarCas1Column.ColumnName)
            End Set
        End Property
        
        Public Property BarCas2() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.BarCas2Column),Me.dt740_001.BarCas2Column.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.BarCas2Column),value,Me.dt740_001.BarCas2Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The columns from FisEst to IndEst are independent String columns with no cross-checks.
        ''' Filling StaEst, for example, does not require or change CodEst, ComEst or IndEst.
        ''' </summary>
        Public Property FisEst() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.FisEstColumn),Me.dt740_001.FisEstColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.FisEstColumn),value,Me.dt740_001.FisEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoFed() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.StatoFedColumn),Me.dt740_001.StatoFedColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.StatoFedColumn),value,Me.dt740_001.StatoFedColumn.ColumnName)
            End Set
        End Property
        
        Public Property StaEst() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.StaEstColumn),Me.dt740_001.StaEstColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.StaEstColumn),value,Me.dt740_001.StaEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodEst() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.CodEstColumn),Me.dt740_001.CodEstColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.CodEstColumn),value,Me.dt740_001.CodEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComEst() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.ComEstColumn),Me.dt740_001.ComEstColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.ComEstColumn),value,Me.dt740_001.ComEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndEst() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.IndEstColumn),Me.dt740_001.IndEstColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.IndEstColumn),value,Me.dt740_001.IndEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property NonResSchumi() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.NonResSchumiColumn),Me.dt740_001.NonResSchumiColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.NonResSchumiColumn),value,Me.dt740_001.NonResSchumiColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The first test lets the empty string through before the list is looked at, so "" is
        ''' written even though it is not one of the entries. In Visual Basic, Nothing compares
        ''' equal to "" in this test, so Nothing is also passed on to SetField. The list lookup is
        ''' an exact, case-sensitive match: " " is accepted, while "1 " or "01" is refused.
        ''' </summary>
        Public Property TipoApp() As String
            Get 
                ' The getter returns whatever the cell holds, including a value outside the list
                ' that reached the cell by any path other than this setter.
                Return GetFieldString(Me(Me.dt740_001.TipoAppColumn),Me.dt740_001.TipoAppColumn.ColumnName)
            End Get
            Set(Value As String)
                'controlla che il valore inserito sia compreso nell'elenco
                If value <> "" AndAlso Array.IndexOf(" |1|2|3".Split("|"c), value) < 0 Then
                    ' Allowed TipoApp entries are a blank, 1, 2 and 3, the options of the combo
                    ' bound to this column. The check is made against the " |1|2|3" text.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoApp della tabella 740_001", value))
                    ' As for EveNat, a refused value is dropped with only a message box. The
                    ' column keeps its old content and the caller gets no error.
                    Exit Property
                End If
                ' Reached only after the list check has passed.
                Me.SetField(Me(Me.dt740_001.TipoAppColumn),value,Me.dt740_001.TipoAppColumn.ColumnName)
            End Set
        End Property
        
        Public Property RifInt() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.RifIntColumn),Me.dt740_001.RifIntColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.RifIntColumn),value,Me.dt740_001.RifIntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The property type is Short, so an Integer variable holding 40000 fails in the conversion
        ''' to Short at the call site with OverflowException. This happens before the setter body
        ''' runs and before SetField is called.
        ''' </summary>
        Public Property RifConv() As Short
            Get 
                ' RifConv and EveNat are the Short properties of this row, and both read through
                ' GetFieldShort. What that helper returns for a DBNull cell is decided inside it,
                ' not here.
                Return GetFieldShort(Me(Me.dt740_001.RifConvColumn),Me.dt740_001.RifConvColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' RifConv has no allowed list. Unlike EveNat, any Short is written without a check
                ' or message.
                Me.SetField(Me(Me.dt740_001.RifConvColumn),value,Me.dt740_001.RifConvColumn.ColumnName)
            End Set
        End Property
        
        Public Property NonInviareMail() As String
            Get 
                ' The flag is returned as stored. Setting NonInviareMail does not clear or set any
                ' of the MailInviata* columns below.
                Return GetFieldString(Me(Me.dt740_001.NonInviareMailColumn),Me.dt740_001.NonInviareMailColumn.ColumnName)
            End Get
            Set(Value As String)
                ' The e-mail flags are plain strings with no allowed list. Each flag has its own
                ' column, so setting one never changes the others.
                Me.SetField(Me(Me.dt740_001.NonInviareMailColumn),value,Me.dt740_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataLaser() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.MailInviataLaserColumn),Me.dt740_001.MailInviataLaserColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.MailInviataLaserColumn),value,Me.dt740_001.MailInviataLaserColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataRiep() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.MailInviataRiepColumn),Me.dt740_001.MailInviataRiepColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.MailInviataRiepColumn),value,Me.dt740_001.MailInviataRiepColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataImpTel() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.MailInviataImpTelColumn),Me.dt740_001.MailInviataImpTelColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.MailInviataImpTelColumn),value,Me.dt740_001.MailInviataImpTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataSaldoAcc() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.MailInviataSaldoAccColumn),Me.dt740_001.MailInviataSaldoAccColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.MailInviataSaldoAccColumn),value,Me.dt740_001.MailInviataSaldoAccColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataIIAcc() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.MailInviataIIAccColumn),Me.dt740_001.MailInviataIIAccColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.MailInviataIIAccColumn),value,Me.dt740_001.MailInviataIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataCirc() As String
            Get 
                Return GetFieldString(Me(Me.dt740_001.MailInviataCircColumn),Me.dt740_001.MailInviataCircColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt740_001.MailInviataCircColumn),value,Me.dt740_001.MailInviataCircColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
