' Exposes the columns of the 740_044 table as typed properties on its row class, so callers read
' and write fields as Short, Long, Decimal or String instead of raw Object cells. Every accessor
' takes the column object from the row's dt740_044 table, reads the current cell with Me(column),
' and hands the cell and the column name to a GetField or SetField helper inherited from
' DataRowBase, which does the conversion and storage. Numeric amount columns also get a read-only
' overload taking bolNegative, which is forwarded unchanged to the helper; the plain getter always
' forwards False. Two setters accept only a fixed set of combo codes and show a message box
' instead of storing anything else.
Option Strict Off
Option Explicit On

Partial Public Class ds740_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Every accessor below follows this shape: the column object comes from dt740_044,
        ''' Me(column) supplies the current cell as Object, and ColumnName goes along so the base
        ''' helper can refer to the column by name.
        ''' </summary>
        Public Property NumModZES() As Short
            Get
                ' GetFieldShort does the conversion from the Object cell to Short. What it returns
                ' for an empty cell is decided in DataRowBase, not here.
                Return MyBase.GetFieldShort(Me(Me.dt740_044.NumModZESColumn), Me.dt740_044.NumModZESColumn.ColumnName)
            End Get
            Set
                ' SetField receives the current cell value as well as the new Value. Any
                ' comparison or change tracking between the two happens in the base class.
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.NumModZESColumn), Value, Me.dt740_044.NumModZESColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Typed Short with no range check, so any Short value reaches SetField. Only
        ''' CP_TassReddConc and CP1_Aliquota restrict their values.
        ''' </summary>
        Public Property FlagTerreni() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.FlagTerreniColumn), Me.dt740_044.FlagTerreniColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.FlagTerreniColumn), Value, Me.dt740_044.FlagTerreniColumn.ColumnName)
            End Set
        End Property


        Public Property FlagFabbricati() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.FlagFabbricatiColumn), Me.dt740_044.FlagFabbricatiColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.FlagFabbricatiColumn), Value, Me.dt740_044.FlagFabbricatiColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read and written as String through GetFieldString and SetField(Of String), so no numeric
        ''' conversion applies and no bolNegative overload exists.
        ''' </summary>
        Public Property RedditoCPB_25() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_044.RedditoCPB_25Column), Me.dt740_044.RedditoCPB_25Column.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of String)(Me(Me.dt740_044.RedditoCPB_25Column), Value, Me.dt740_044.RedditoCPB_25Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' FlagReddLordo_c2 and FlagReddLordo_c2Ires are separate cells. Nothing in this class
        ''' keeps them consistent with each other.
        ''' </summary>
        Public Property FlagReddLordo_c2() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.FlagReddLordo_c2Column), Me.dt740_044.FlagReddLordo_c2Column.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.FlagReddLordo_c2Column), Value, Me.dt740_044.FlagReddLordo_c2Column.ColumnName)
            End Set
        End Property


        Public Property FlagReddLordo_c2Ires() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.FlagReddLordo_c2IresColumn), Me.dt740_044.FlagReddLordo_c2IresColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.FlagReddLordo_c2IresColumn), Value, Me.dt740_044.FlagReddLordo_c2IresColumn.ColumnName)
            End Set
        End Property


        Public Property AccettProposta() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_044.AccettPropostaColumn), Me.dt740_044.AccettPropostaColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of String)(Me(Me.dt740_044.AccettPropostaColumn), Value, Me.dt740_044.AccettPropostaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The parameterless getter fixes the third GetFieldDec argument to False. Callers that
        ''' need True must use the overload below.
        ''' </summary>
        Public Property CP_ReddConc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_044.CP_ReddConcColumn), Me.dt740_044.CP_ReddConcColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Decimal)(Me(Me.dt740_044.CP_ReddConcColumn), Value, Me.dt740_044.CP_ReddConcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows this read-only property to share its name because its parameter list differs.
        ''' bolNegative goes straight to GetFieldDec, so CP_ReddConc(False) returns exactly what the
        ''' parameterless getter returns.
        ''' </summary>
        Public ReadOnly Property CP_ReddConc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_044.CP_ReddConcColumn), Me.dt740_044.CP_ReddConcColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Decimal pattern as CP_ReddConc, with a False default getter and a bolNegative
        ''' overload.
        ''' </summary>
        Public Property CP_ReddAnteRett() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_044.CP_ReddAnteRettColumn), Me.dt740_044.CP_ReddAnteRettColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Decimal)(Me(Me.dt740_044.CP_ReddAnteRettColumn), Value, Me.dt740_044.CP_ReddAnteRettColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP_ReddAnteRett(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_044.CP_ReddAnteRettColumn), Me.dt740_044.CP_ReddAnteRettColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter has no check. A value stored by other means, outside 0 to 2, is returned as
        ''' is.
        ''' </summary>
        Public Property CP_TassReddConc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.CP_TassReddConcColumn), Me.dt740_044.CP_TassReddConcColumn.ColumnName)
            End Get
            Set
                ' The check is a substring test on Value.ToString. For example, 2 gives "2", which
                ' is found, so it is stored. 3 gives "3", which is not found. 12 gives "12", which
                ' is also rejected, because every two-character piece of "0|1|2" contains "|".
                ' Negative values fail because "-" never occurs. In effect, only 0, 1 and 2 pass.
                If Not ("0|1|2").Contains(Value.ToString) Then
                    ' A rejected value raises no exception. The message names the value and the
                    ' column, and the setter then returns without touching the cell, so the
                    ' property keeps its previous value and the caller is not otherwise told.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP_TassReddConc della tabella 740_044", Value.ToString))
                Else
                    ' This works the same as the Call form used elsewhere. It is reached only
                    ' after the substring test succeeds.
                    MyBase.SetField(Of Short)(Me(Me.dt740_044.CP_TassReddConcColumn), Value, Me.dt740_044.CP_TassReddConcColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property SoggOutRegimeF() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt740_044.SoggOutRegimeFColumn), Me.dt740_044.SoggOutRegimeFColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of String)(Me(Me.dt740_044.SoggOutRegimeFColumn), Value, Me.dt740_044.SoggOutRegimeFColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Long columns use GetFieldlong with the same False default and bolNegative overload as
        ''' the Decimal ones.
        ''' </summary>
        Public Property CP1_RedditoConc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_RedditoConcColumn), Me.dt740_044.CP1_RedditoConcColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP1_RedditoConcColumn), Value, Me.dt740_044.CP1_RedditoConcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing False here gives the same result as the parameterless CP1_RedditoConc.
        ''' </summary>
        Public ReadOnly Property CP1_RedditoConc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_RedditoConcColumn), Me.dt740_044.CP1_RedditoConcColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern. The cell is independent of CP1_RedditoConc; no value is derived
        ''' between them in this class.
        ''' </summary>
        Public Property CP1_RedditoAnteCPB() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_RedditoAnteCPBColumn), Me.dt740_044.CP1_RedditoAnteCPBColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP1_RedditoAnteCPBColumn), Value, Me.dt740_044.CP1_RedditoAnteCPBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP1_RedditoAnteCPB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_RedditoAnteCPBColumn), Me.dt740_044.CP1_RedditoAnteCPBColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same Long pattern as the other CP1 amount columns.
        ''' </summary>
        Public Property CP1_Imponibile() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_ImponibileColumn), Me.dt740_044.CP1_ImponibileColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP1_ImponibileColumn), Value, Me.dt740_044.CP1_ImponibileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP1_Imponibile(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_ImponibileColumn), Me.dt740_044.CP1_ImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Decimal rather than Long, so it goes through GetFieldDec and keeps any fractional part
        ''' the base helper returns.
        ''' </summary>
        Public Property CP1_IndiceISA() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_044.CP1_IndiceISAColumn), Me.dt740_044.CP1_IndiceISAColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Decimal)(Me(Me.dt740_044.CP1_IndiceISAColumn), Value, Me.dt740_044.CP1_IndiceISAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP1_IndiceISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_044.CP1_IndiceISAColumn), Me.dt740_044.CP1_IndiceISAColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' No validation here. Only CP1_Aliquota, below, checks its value against a code list.
        ''' </summary>
        Public Property CP1_Aliquota_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.CP1_Aliquota_FlagColumn), Me.dt740_044.CP1_Aliquota_FlagColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.CP1_Aliquota_FlagColumn), Value, Me.dt740_044.CP1_Aliquota_FlagColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The getter returns whatever the cell holds. Only writes through this setter are checked.
        ''' </summary>
        Public Property CP1_Aliquota() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.CP1_AliquotaColumn), Me.dt740_044.CP1_AliquotaColumn.ColumnName)
            End Get
            Set
                ' The allowed codes are 0 through 5, using the same substring test as
                ' CP_TassReddConc. For example, 5 gives "5", which is found, so it is stored. 6
                ' gives "6", which is not found, so a message is shown and the cell stays
                ' unchanged. Multi-digit values always fail, because any two-character piece
                ' contains "|".
                If Not ("0|1|2|3|4|5").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CP1_Aliquota della tabella 740_044", Value.ToString))
                Else
                    ' This is reached only for the codes 0 to 5, so the cell never receives an
                    ' out-of-list value through this property.
                    MyBase.SetField(Of Short)(Me(Me.dt740_044.CP1_AliquotaColumn), Value, Me.dt740_044.CP1_AliquotaColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Same Long pattern as the other CP1 amounts.
        ''' </summary>
        Public Property CP1_Imposta() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_ImpostaColumn), Me.dt740_044.CP1_ImpostaColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP1_ImpostaColumn), Value, Me.dt740_044.CP1_ImpostaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP1_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_ImpostaColumn), Me.dt740_044.CP1_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' This is a separate cell from CP1_Imposta. Setting one does not update the other.
        ''' </summary>
        Public Property CP1_Imposta31() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_Imposta31Column), Me.dt740_044.CP1_Imposta31Column.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP1_Imposta31Column), Value, Me.dt740_044.CP1_Imposta31Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP1_Imposta31(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP1_Imposta31Column), Me.dt740_044.CP1_Imposta31Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short count-style column with no range check.
        ''' </summary>
        Public Property CP3_NumMod() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.CP3_NumModColumn), Me.dt740_044.CP3_NumModColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.CP3_NumModColumn), Value, Me.dt740_044.CP3_NumModColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same Long pattern. Its value is stored directly and not computed in this class.
        ''' </summary>
        Public Property CP3_TotImp() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP3_TotImpColumn), Me.dt740_044.CP3_TotImpColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP3_TotImpColumn), Value, Me.dt740_044.CP3_TotImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP3_TotImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP3_TotImpColumn), Me.dt740_044.CP3_TotImpColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short companion to CP6_Plusvalenze. The two are separate cells, and nothing here keeps
        ''' them in step or derives one from the other.
        ''' </summary>
        Public Property CalcCP6_Plusvalenze() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.CalcCP6_PlusvalenzeColumn), Me.dt740_044.CalcCP6_PlusvalenzeColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.CalcCP6_PlusvalenzeColumn), Value, Me.dt740_044.CalcCP6_PlusvalenzeColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Long amount column with the usual False default getter and bolNegative overload.
        ''' </summary>
        Public Property CP6_Plusvalenze() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP6_PlusvalenzeColumn), Me.dt740_044.CP6_PlusvalenzeColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP6_PlusvalenzeColumn), Value, Me.dt740_044.CP6_PlusvalenzeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP6_Plusvalenze(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP6_PlusvalenzeColumn), Me.dt740_044.CP6_PlusvalenzeColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short companion to CP6_SopravvAttive. As with the Plusvalenze pair, each cell is written
        ''' only through its own setter.
        ''' </summary>
        Public Property CalcCP6_SopravvAttiv() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.CalcCP6_SopravvAttivColumn), Me.dt740_044.CalcCP6_SopravvAttivColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.CalcCP6_SopravvAttivColumn), Value, Me.dt740_044.CalcCP6_SopravvAttivColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same Long pattern. The column object is CP6_SopravvAttiveColumn, whose name differs from
        ''' the companion's CalcCP6_SopravvAttivColumn.
        ''' </summary>
        Public Property CP6_SopravvAttive() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP6_SopravvAttiveColumn), Me.dt740_044.CP6_SopravvAttiveColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP6_SopravvAttiveColumn), Value, Me.dt740_044.CP6_SopravvAttiveColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CP6_SopravvAttive(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP6_SopravvAttiveColumn), Me.dt740_044.CP6_SopravvAttiveColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short companion to CP6_ReddPart. It is stored independently of the amount below.
        ''' </summary>
        Public Property CalcCP6_ReddPart() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt740_044.CalcCP6_ReddPartColumn), Me.dt740_044.CalcCP6_ReddPartColumn.ColumnName)
            End Get
            Set
                Call MyBase.SetField(Of Short)(Me(Me.dt740_044.CalcCP6_ReddPartColumn), Value, Me.dt740_044.CalcCP6_ReddPartColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same Long pattern as the other CP6 amounts.
        ''' </summary>
        Public Property CP6_ReddPart() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP6_ReddPartColumn), Me.dt740_044.CP6_ReddPartColumn.ColumnName, False)
            End Get
            Set
                Call MyBase.SetField(Of Long)(Me(Me.dt740_044.CP6_ReddPartColumn), Value, Me.dt740_044.CP6_ReddPartColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload. Passing False matches the parameterless getter, and passing True
        ''' forwards True to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CP6_ReddPart(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_044.CP6_ReddPartColumn), Me.dt740_044.CP6_ReddPartColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
