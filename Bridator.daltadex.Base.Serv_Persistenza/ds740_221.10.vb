' Exposes the columns of the 740_221 table as typed properties on its row class, so callers read
' and write cells by name instead of through the DataRow indexer. Each decimal column gets two
' accessors: a read/write property whose getter calls GetFieldDec with False, and a ReadOnly
' overload that takes a Boolean and passes it to GetFieldDec in that position instead. Every
' setter hands the column's current cell value, the new value and the column name to SetField(Of
' T) from DataRowBase. The string and Short columns have no Boolean overload, and the Short
' column's setter rejects values outside a fixed set before anything is stored.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221

    Inherits DataSetBase

    Partial Public Class _740_221Row
        Inherits DataRowBase

        ''' <summary>
        ''' This is the parameterless accessor. VB tells it apart from the ReadOnly overload below
        ''' only by the argument list, so row.LD499_AddReg reaches this one and
        ''' row.LD499_AddReg(True) reaches the other.
        ''' </summary>
        Public Property LD499_AddReg() As Decimal

            Get
                ' Me(column) fetches the cell's current value through the DataRow indexer.
                ' GetFieldDec receives that value with the column name, and the literal False is
                ' the only difference from the Boolean overload.
                Return Me.GetFieldDec(Me(Me.dt740_221.LD499_AddRegColumn), Me.dt740_221.LD499_AddRegColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                ' SetField(Of Decimal) receives the value now in the cell together with the new
                ' one and the column name, so the write goes through the base class rather than
                ' straight into the indexer.
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD499_AddRegColumn), value, Me.dt740_221.LD499_AddRegColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' This overload only widens the getter by letting the caller choose the Boolean that the
        ''' parameterless getter always fixes to False. For example, LD499_AddReg(False) makes
        ''' exactly the same GetFieldDec call as LD499_AddReg.
        ''' </summary>
        Public ReadOnly Property LD499_AddReg(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Assigning to the property name sets the value returned, just as Return does in
                ' the other getter. MyBase calls the DataRowBase implementation of GetFieldDec
                ' directly, skipping any override declared in this row class.
                LD499_AddReg = MyBase.GetFieldDec(Me(Me.dt740_221.LD499_AddRegColumn), Me.dt740_221.LD499_AddRegColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' This column follows the same pairing: a read/write property with False fixed, plus a
        ''' ReadOnly overload that takes the flag.
        ''' </summary>
        Public Property LD500_TotRitSosp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD500_TotRitSospColumn), Me.dt740_221.LD500_TotRitSospColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                ' The write goes through SetField(Of Decimal) with the old cell value and the
                ' column name, as in every decimal setter here.
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD500_TotRitSospColumn), value, Me.dt740_221.LD500_TotRitSospColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The Boolean is forwarded unchanged, so this overload and the parameterless getter differ
        ''' only when True is passed.
        ''' </summary>
        Public ReadOnly Property LD500_TotRitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                LD500_TotRitSosp = MyBase.GetFieldDec(Me(Me.dt740_221.LD500_TotRitSospColumn), Me.dt740_221.LD500_TotRitSospColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same read/write plus Boolean-overload pairing as the columns above, bound to
        ''' LD501_TotAddRegSospColumn.
        ''' </summary>
        Public Property LD501_TotAddRegSosp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD501_TotAddRegSospColumn), Me.dt740_221.LD501_TotAddRegSospColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD501_TotAddRegSospColumn), value, Me.dt740_221.LD501_TotAddRegSospColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD501_TotAddRegSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The column object is looked up once for the indexer and once for its ColumnName,
                ' and both must name the same column for the helper to report the right field.
                LD501_TotAddRegSosp = MyBase.GetFieldDec(Me(Me.dt740_221.LD501_TotAddRegSospColumn), Me.dt740_221.LD501_TotAddRegSospColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD511_TotCompDetColumn. Changing the column here means changing
        ''' it in all four places it appears across the two accessors.
        ''' </summary>
        Public Property LD511_TotCompDet() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD511_TotCompDetColumn), Me.dt740_221.LD511_TotCompDetColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD511_TotCompDetColumn), value, Me.dt740_221.LD511_TotCompDetColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD511_TotCompDet(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag reaches GetFieldDec through MyBase, while the plain getter calls it
                ' through Me.
                LD511_TotCompDet = MyBase.GetFieldDec(Me(Me.dt740_221.LD511_TotCompDetColumn), Me.dt740_221.LD511_TotCompDetColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD512_TotCompNoDColumn.
        ''' </summary>
        Public Property LD512_TotCompNoD() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD512_TotCompNoDColumn), Me.dt740_221.LD512_TotCompNoDColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD512_TotCompNoDColumn), value, Me.dt740_221.LD512_TotCompNoDColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD512_TotCompNoD(ByVal bolNegative As Boolean) As Decimal
            Get
                LD512_TotCompNoD = MyBase.GetFieldDec(Me(Me.dt740_221.LD512_TotCompNoDColumn), Me.dt740_221.LD512_TotCompNoDColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD513_TotRitOpColumn.
        ''' </summary>
        Public Property LD513_TotRitOp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD513_TotRitOpColumn), Me.dt740_221.LD513_TotRitOpColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD513_TotRitOpColumn), value, Me.dt740_221.LD513_TotRitOpColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD513_TotRitOp(ByVal bolNegative As Boolean) As Decimal
            Get
                LD513_TotRitOp = MyBase.GetFieldDec(Me(Me.dt740_221.LD513_TotRitOpColumn), Me.dt740_221.LD513_TotRitOpColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD514_TotRitSospColumn. It is a separate column from
        ''' LD500_TotRitSospColumn even though the property names end alike.
        ''' </summary>
        Public Property LD514_TotRitSosp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD514_TotRitSospColumn), Me.dt740_221.LD514_TotRitSospColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD514_TotRitSospColumn), value, Me.dt740_221.LD514_TotRitSospColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD514_TotRitSosp(ByVal bolNegative As Boolean) As Decimal
            Get
                LD514_TotRitSosp = MyBase.GetFieldDec(Me(Me.dt740_221.LD514_TotRitSospColumn), Me.dt740_221.LD514_TotRitSospColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD515_CompErogColumn. The blank lines inside its accessors change
        ''' nothing in behaviour.
        ''' </summary>
        Public Property LD515_CompErog() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD515_CompErogColumn), Me.dt740_221.LD515_CompErogColumn.ColumnName, False)

            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD515_CompErogColumn), value, Me.dt740_221.LD515_CompErogColumn.ColumnName)

            End Set

        End Property

        Public ReadOnly Property LD515_CompErog(ByVal bolNegative As Boolean) As Decimal
            Get
                LD515_CompErog = MyBase.GetFieldDec(Me(Me.dt740_221.LD515_CompErogColumn), Me.dt740_221.LD515_CompErogColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD516_DetrFruitaColumn.
        ''' </summary>
        Public Property LD516_DetrFruita() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD516_DetrFruitaColumn), Me.dt740_221.LD516_DetrFruitaColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD516_DetrFruitaColumn), value, Me.dt740_221.LD516_DetrFruitaColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD516_DetrFruita(ByVal bolNegative As Boolean) As Decimal
            Get
                LD516_DetrFruita = MyBase.GetFieldDec(Me(Me.dt740_221.LD516_DetrFruitaColumn), Me.dt740_221.LD516_DetrFruitaColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' This is a text column. It is read through GetFieldString with only the cell value and
        ''' the column name, so it has no Boolean form and no overload.
        ''' </summary>
        Public Property LD519_AnnoApSucc() As String

            Get
                Return Me.GetFieldString(Me(Me.dt740_221.LD519_AnnoApSuccColumn), Me.dt740_221.LD519_AnnoApSuccColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' SetField(Of String) receives the string as given, and no value check is made
                ' here before the write.
                Me.SetField(Of String)(Me(Me.dt740_221.LD519_AnnoApSuccColumn), value, Me.dt740_221.LD519_AnnoApSuccColumn.ColumnName)
            End Set

        End Property


        ''' <summary>
        ''' This starts a run of five decimal columns (P1 to P5), each with the same read/write
        ''' property and Boolean overload.
        ''' </summary>
        Public Property LD531_TotImpP1() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD531_TotImpP1Column), Me.dt740_221.LD531_TotImpP1Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD531_TotImpP1Column), value, Me.dt740_221.LD531_TotImpP1Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD531_TotImpP1(ByVal bolNegative As Boolean) As Decimal
            Get
                LD531_TotImpP1 = MyBase.GetFieldDec(Me(Me.dt740_221.LD531_TotImpP1Column), Me.dt740_221.LD531_TotImpP1Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD532_TotImpP2Column.
        ''' </summary>
        Public Property LD532_TotImpP2() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD532_TotImpP2Column), Me.dt740_221.LD532_TotImpP2Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD532_TotImpP2Column), value, Me.dt740_221.LD532_TotImpP2Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD532_TotImpP2(ByVal bolNegative As Boolean) As Decimal
            Get
                LD532_TotImpP2 = MyBase.GetFieldDec(Me(Me.dt740_221.LD532_TotImpP2Column), Me.dt740_221.LD532_TotImpP2Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD533_TotImpP3Column.
        ''' </summary>
        Public Property LD533_TotImpP3() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD533_TotImpP3Column), Me.dt740_221.LD533_TotImpP3Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD533_TotImpP3Column), value, Me.dt740_221.LD533_TotImpP3Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD533_TotImpP3(ByVal bolNegative As Boolean) As Decimal
            Get
                LD533_TotImpP3 = MyBase.GetFieldDec(Me(Me.dt740_221.LD533_TotImpP3Column), Me.dt740_221.LD533_TotImpP3Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD534_TotImpP4Column.
        ''' </summary>
        Public Property LD534_TotImpP4() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD534_TotImpP4Column), Me.dt740_221.LD534_TotImpP4Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD534_TotImpP4Column), value, Me.dt740_221.LD534_TotImpP4Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD534_TotImpP4(ByVal bolNegative As Boolean) As Decimal
            Get
                LD534_TotImpP4 = MyBase.GetFieldDec(Me(Me.dt740_221.LD534_TotImpP4Column), Me.dt740_221.LD534_TotImpP4Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD535_TotImpP5Column.
        ''' </summary>
        Public Property LD535_TotImpP5() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD535_TotImpP5Column), Me.dt740_221.LD535_TotImpP5Column.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD535_TotImpP5Column), value, Me.dt740_221.LD535_TotImpP5Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD535_TotImpP5(ByVal bolNegative As Boolean) As Decimal
            Get
                LD535_TotImpP5 = MyBase.GetFieldDec(Me(Me.dt740_221.LD535_TotImpP5Column), Me.dt740_221.LD535_TotImpP5Column.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' This Short column is read through GetFieldShort, which takes no Boolean, so there is no
        ''' overload. Only its setter validates input.
        ''' </summary>
        Public Property LD571_Codice() As Short

            Get
                Return Me.GetFieldShort(Me(Me.dt740_221.LD571_CodiceColumn), Me.dt740_221.LD571_CodiceColumn.ColumnName)
            End Get

            Set(ByVal value As Short)

                ' Contains is a substring test on the text "0|1|2", not a list lookup. Value 1
                ' becomes "1", which is found, so the write goes ahead. Value 7 becomes "7" and
                ' value -1 becomes "-1", both absent. No multi-digit or negative Short appears in
                ' that text, so exactly 0, 1 and 2 pass.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' MsgBox shows a modal message naming the rejected value, the column and the
                    ' table, and execution resumes only after it is dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LD571_Codice della tabella 740_221", value.ToString))
                    ' Exit Property leaves the setter before SetField runs, so the cell keeps its
                    ' previous value. The caller gets no exception and cannot tell from the return
                    ' that the write was skipped.
                    Exit Property
                End If

                ' This line is reached only for 0, 1 or 2, so no other value is ever stored
                ' through this property.
                Me.SetField(Of Short)(Me(Me.dt740_221.LD571_CodiceColumn), value, Me.dt740_221.LD571_CodiceColumn.ColumnName)

            End Set

        End Property


        ''' <summary>
        ''' Same read/write plus Boolean-overload pairing, bound to LD572_PremiImpSosColumn.
        ''' </summary>
        Public Property LD572_PremiImpSos() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD572_PremiImpSosColumn), Me.dt740_221.LD572_PremiImpSosColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD572_PremiImpSosColumn), value, Me.dt740_221.LD572_PremiImpSosColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD572_PremiImpSos(ByVal bolNegative As Boolean) As Decimal
            Get
                LD572_PremiImpSos = MyBase.GetFieldDec(Me(Me.dt740_221.LD572_PremiImpSosColumn), Me.dt740_221.LD572_PremiImpSosColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD573_BenefitColumn.
        ''' </summary>
        Public Property LD573_Benefit() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD573_BenefitColumn), Me.dt740_221.LD573_BenefitColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD573_BenefitColumn), value, Me.dt740_221.LD573_BenefitColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD573_Benefit(ByVal bolNegative As Boolean) As Decimal
            Get
                LD573_Benefit = MyBase.GetFieldDec(Me(Me.dt740_221.LD573_BenefitColumn), Me.dt740_221.LD573_BenefitColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD574_DiCuiPensCompColumn.
        ''' </summary>
        Public Property LD574_DiCuiPensComp() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD574_DiCuiPensCompColumn), Me.dt740_221.LD574_DiCuiPensCompColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD574_DiCuiPensCompColumn), value, Me.dt740_221.LD574_DiCuiPensCompColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD574_DiCuiPensComp(ByVal bolNegative As Boolean) As Decimal
            Get
                LD574_DiCuiPensComp = MyBase.GetFieldDec(Me(Me.dt740_221.LD574_DiCuiPensCompColumn), Me.dt740_221.LD574_DiCuiPensCompColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD575_DiCuiAssSanColumn.
        ''' </summary>
        Public Property LD575_DiCuiAssSan() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD575_DiCuiAssSanColumn), Me.dt740_221.LD575_DiCuiAssSanColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD575_DiCuiAssSanColumn), value, Me.dt740_221.LD575_DiCuiAssSanColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD575_DiCuiAssSan(ByVal bolNegative As Boolean) As Decimal
            Get
                LD575_DiCuiAssSan = MyBase.GetFieldDec(Me(Me.dt740_221.LD575_DiCuiAssSanColumn), Me.dt740_221.LD575_DiCuiAssSanColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD576_ImpSostColumn.
        ''' </summary>
        Public Property LD576_ImpSost() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD576_ImpSostColumn), Me.dt740_221.LD576_ImpSostColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD576_ImpSostColumn), value, Me.dt740_221.LD576_ImpSostColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD576_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                LD576_ImpSost = MyBase.GetFieldDec(Me(Me.dt740_221.LD576_ImpSostColumn), Me.dt740_221.LD576_ImpSostColumn.ColumnName, bolNegative)
            End Get

        End Property


        ''' <summary>
        ''' Same pairing, bound to LD577_ImpSostSosColumn, the last column exposed on this row.
        ''' </summary>
        Public Property LD577_ImpSostSos() As Decimal

            Get
                Return Me.GetFieldDec(Me(Me.dt740_221.LD577_ImpSostSosColumn), Me.dt740_221.LD577_ImpSostSosColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt740_221.LD577_ImpSostSosColumn), value, Me.dt740_221.LD577_ImpSostSosColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property LD577_ImpSostSos(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As in each overload above, the caller's flag replaces the False that the
                ' parameterless getter passes to GetFieldDec.
                LD577_ImpSostSos = MyBase.GetFieldDec(Me(Me.dt740_221.LD577_ImpSostSosColumn), Me.dt740_221.LD577_ImpSostSosColumn.ColumnName, bolNegative)
            End Get

        End Property


    End Class

End Class
