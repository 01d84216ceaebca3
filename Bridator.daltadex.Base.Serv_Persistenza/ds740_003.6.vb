' Exposes each column of one row of table 740_003 as a typed property on the dataset's partial row
' class. Each getter hands the row's cell and the column name to a base-class reader for String,
' Int16 or Int32, and each setter hands the value, cell and name to the base SetField. Only
' Sesso15, TempoNoConiu and CalTab check the value first. On a value outside their fixed code list
' they show an Italian message box instead of writing. Every property finds its cell through the
' column objects held by dt740_003.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_003
    Inherits DataSetBase
    Partial Public Class _740_003Row
        Inherits DataRowBase
        ''' <summary>
        ''' The getter reads through GetFieldString, passing both the cell and its column name. The
        ''' setter passes the string to SetField unchecked, so any text reaches the base class as
        ''' given.
        ''' </summary>
        Public Property CodFis15() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.CodFis15Column), dt740_003.CodFis15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_003.CodFis15Column), value, dt740_003.CodFis15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CodCom15 uses the same unchecked string pattern as CodFis15.
        ''' </summary>
        Public Property CodCom15() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.CodCom15Column), dt740_003.CodCom15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_003.CodCom15Column), value, dt740_003.CodCom15Column.ColumnName)
            End Set
        End Property
        Public Property Sesso15() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Sesso15Column), dt740_003.Sesso15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value is matched to whole entries of the pipe-separated list " |M|F", where
                ' a blank, M and F are the listed codes. On a mismatch the user sees a message box
                ' and nothing is written, so the field keeps its previous value. The setter still
                ' returns normally, so a caller cannot tell that the assignment was dropped.
                If value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0 Then
                    ' The match is exact and case-sensitive, so for example "m" or " M" are not
                    ' found in the split array and end up here.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso15 della tabella 740_003", value.ToString))
                Else
                    ' Nothing also reaches this branch, because VB compares Nothing as equal to
                    ' "". Clearing the field is therefore always accepted.
                    Me.SetField(Me(dt740_003.Sesso15Column), value, dt740_003.Sesso15Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Affidamento15 and AffidoPre15 carry no code list, unlike Sesso15, so any string is
        ''' written.
        ''' </summary>
        Public Property Affidamento15() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Affidamento15Column), dt740_003.Affidamento15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_003.Affidamento15Column), value, dt740_003.Affidamento15Column.ColumnName)
            End Set
        End Property
        Public Property AffidoPre15() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.AffidoPre15Column), dt740_003.AffidoPre15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_003.AffidoPre15Column), value, dt740_003.AffidoPre15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is read through GetFieldShort. The setter does no range check, so any Int16,
        ''' including negative values, is passed to SetField.
        ''' </summary>
        Public Property NumMesManMarMax15() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMesManMarMax15Column), dt740_003.NumMesManMarMax15Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dt740_003.NumMesManMarMax15Column), value, dt740_003.NumMesManMarMax15Column.ColumnName)
            End Set
        End Property
        Public Property NumMesMarMax15() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumMesMarMax15Column), dt740_003.NumMesMarMax15Column.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dt740_003.NumMesMarMax15Column), value, dt740_003.NumMesMarMax15Column.ColumnName)
            End Set
        End Property
        Public Property TempoNoConiu() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.TempoNoConiuColumn), dt740_003.TempoNoConiuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Example: "I" is found at index 1 and is stored. "X" gives -1, so the message box
                ' appears and the old value stays.
                If value <> "" AndAlso Array.IndexOf(" |I|P".Split("|"c), value) < 0 Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TempoNoConiu della tabella 740_003", value.ToString))
                Else
                    Me.SetField(Me(dt740_003.TempoNoConiuColumn), value, dt740_003.TempoNoConiuColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property CalTab() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_003.CalTabColumn), dt740_003.CalTabColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' This is a substring test on "0|1|2" rather than a list lookup. Because the
                ' single digits are separated by pipes, only 0, 1 and 2 match. For example, 3
                ' gives "3", which is absent. 12 gives "12", which is absent because the text
                ' holds "1|2". -1 gives "-1", which is also absent. There is no empty-value
                ' shortcut, so zero is the only way to pass a neutral value.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalTab della tabella 740_003", value.ToString))
                Else
                    Me.SetField(Me(dt740_003.CalTabColumn), value, dt740_003.CalTabColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' FlagNumFigliAffido, NumFigliAffido and NumFigliAffidoNew are stored independently. None
        ''' of the setters keeps them in step with one another.
        ''' </summary>
        Public Property FlagNumFigliAffido() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_003.FlagNumFigliAffidoColumn), dt740_003.FlagNumFigliAffidoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dt740_003.FlagNumFigliAffidoColumn), value, dt740_003.FlagNumFigliAffidoColumn.ColumnName)
            End Set
        End Property
        Public Property NumFigliAffido() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumFigliAffidoColumn), dt740_003.NumFigliAffidoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dt740_003.NumFigliAffidoColumn), value, dt740_003.NumFigliAffidoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' NoStampaSonDic is a free string with no check on allowed codes.
        ''' </summary>
        Public Property NoStampaSonDic() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.NoStampaSonDicColumn), dt740_003.NoStampaSonDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_003.NoStampaSonDicColumn), value, dt740_003.NoStampaSonDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatiRipDaCU is a plain Int16 pass-through with no range check.
        ''' </summary>
        Public Property DatiRipDaCU() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_003.DatiRipDaCUColumn), dt740_003.DatiRipDaCUColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dt740_003.DatiRipDaCUColumn), value, dt740_003.DatiRipDaCUColumn.ColumnName)
            End Set
        End Property
        Public Property NumFigliAffidoNew() As Int16
            Get
                Return Me.GetFieldShort(Me(dt740_003.NumFigliAffidoNewColumn), dt740_003.NumFigliAffidoNewColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                Me.SetField(Me(dt740_003.NumFigliAffidoNewColumn), value, dt740_003.NumFigliAffidoNewColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Sys_ columns are as writable as the others. Nothing in these setters stops a caller
        ''' from overwriting them.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt740_003.Sys_NumArcColumn), dt740_003.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_003.Sys_NumArcColumn), value, dt740_003.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are read through GetFieldInt as Int32, wider than the Int16
        ''' columns above.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(dt740_003.Sys_IdentityColumn), dt740_003.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(dt740_003.Sys_IdentityColumn), value, dt740_003.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic uses the same unchecked Int32 pattern as Sys_Identity.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(dt740_003.Sys_NumDicColumn), dt740_003.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(dt740_003.Sys_NumDicColumn), value, dt740_003.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
