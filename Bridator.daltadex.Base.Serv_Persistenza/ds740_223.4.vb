Option Strict On
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds740_223
    Inherits DataSetBase

#Region " Classi "

    Partial Public Class _740_223Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount pairs a read/write property with a ReadOnly overload of the same name that
        ''' takes bolNegative. Visual Basic chooses between them by argument count, so only the
        ''' parameterless form can appear on the left of an assignment.
        ''' </summary>
        Public Property Fra_RW() As Decimal
            Get
                ' False requests the stored sign. This is the same call the bolNegative overload
                ' makes, so both read paths share the base row's null handling and give identical
                ' results for Fra_RW() and Fra_RW(False).
                Return Me.GetFieldDec(Me(dt740_223.Fra_RWColumn), dt740_223.Fra_RWColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Me(dt740_223.Fra_RWColumn) is evaluated as an argument before SetField runs.
                ' Calling the setter on a deleted row therefore throws from the row indexer before
                ' anything is written.
                Me.SetField(Me(dt740_223.Fra_RWColumn), value, dt740_223.Fra_RWColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Fra_RW(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload is ReadOnly and passes bolNegative through to GetFieldDec. With
                ' True the amount comes back with its sign inverted, so a stored 120.50 reads as
                ' -120.50 and a stored -3.00 as 3.00. Zero reads as zero either way, and negating
                ' a Decimal cannot overflow because its range is symmetric around zero. Writes
                ' must go through the parameterless Fra_RW.
                Return Me.GetFieldDec(Me(dt740_223.Fra_RWColumn), dt740_223.Fra_RWColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every Comp_ amount follows the Fra_RW pattern. The getter passes False for the sign, and
        ''' the setter hands the current cell, the new value and the column name to SetField, so
        ''' changes to null handling belong in the base row rather than here.
        ''' </summary>
        Public Property Comp_Fam() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_FamColumn), dt740_223.Comp_FamColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The setter takes a non-nullable Decimal, so none of these properties can write
                ' DBNull into a column. A cell can only be cleared through the DataRow API itself.
                Me.SetField(Me(dt740_223.Comp_FamColumn), value, dt740_223.Comp_FamColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_Fam(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_FamColumn), dt740_223.Comp_FamColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RA() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RAColumn), dt740_223.Comp_RAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RAColumn), value, dt740_223.Comp_RAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RAColumn), dt740_223.Comp_RAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RB() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RBColumn), dt740_223.Comp_RBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RBColumn), value, dt740_223.Comp_RBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RBColumn), dt740_223.Comp_RBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RC() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RCColumn), dt740_223.Comp_RCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RCColumn), value, dt740_223.Comp_RCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RCColumn), dt740_223.Comp_RCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RP() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RPColumn), dt740_223.Comp_RPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RPColumn), value, dt740_223.Comp_RPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RPColumn), dt740_223.Comp_RPColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RV() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RVColumn), dt740_223.Comp_RVColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RVColumn), value, dt740_223.Comp_RVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RV(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RVColumn), dt740_223.Comp_RVColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_CR() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_CRColumn), dt740_223.Comp_CRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_CRColumn), value, dt740_223.Comp_CRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_CR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_CRColumn), dt740_223.Comp_CRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RX() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RXColumn), dt740_223.Comp_RXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RXColumn), value, dt740_223.Comp_RXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RXColumn), dt740_223.Comp_RXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RD() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RDColumn), dt740_223.Comp_RDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RDColumn), value, dt740_223.Comp_RDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RDColumn), dt740_223.Comp_RDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RE() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_REColumn), dt740_223.Comp_REColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_REColumn), value, dt740_223.Comp_REColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_REColumn), dt740_223.Comp_REColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RF() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RFColumn), dt740_223.Comp_RFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RFColumn), value, dt740_223.Comp_RFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RFColumn), dt740_223.Comp_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RG() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RGColumn), dt740_223.Comp_RGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RGColumn), value, dt740_223.Comp_RGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RGColumn), dt740_223.Comp_RGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RH() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RHColumn), dt740_223.Comp_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RHColumn), value, dt740_223.Comp_RHColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RHColumn), dt740_223.Comp_RHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_CE() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_CEColumn), dt740_223.Comp_CEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_CEColumn), value, dt740_223.Comp_CEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_CE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_CEColumn), dt740_223.Comp_CEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_TR() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_TRColumn), dt740_223.Comp_TRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_TRColumn), value, dt740_223.Comp_TRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_TR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_TRColumn), dt740_223.Comp_TRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RL() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RLColumn), dt740_223.Comp_RLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RLColumn), value, dt740_223.Comp_RLColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RLColumn), dt740_223.Comp_RLColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RM() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RMColumn), dt740_223.Comp_RMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RMColumn), value, dt740_223.Comp_RMColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RMColumn), dt740_223.Comp_RMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RQ() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RQColumn), dt740_223.Comp_RQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RQColumn), value, dt740_223.Comp_RQColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RQ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RQColumn), dt740_223.Comp_RQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RR() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RRColumn), dt740_223.Comp_RRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RRColumn), value, dt740_223.Comp_RRColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RRColumn), dt740_223.Comp_RRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RS() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RSColumn), dt740_223.Comp_RSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RSColumn), value, dt740_223.Comp_RSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RSColumn), dt740_223.Comp_RSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Comp_RT() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RTColumn), dt740_223.Comp_RTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RTColumn), value, dt740_223.Comp_RTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Get value (must be not null with column nullable is false)
        ''' </summary>
        ''' <param name="bolNegative">if True, give inverted value</param>
        Public ReadOnly Property Comp_RT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RTColumn), dt740_223.Comp_RTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Comp_RU is the only amount here declared without a bolNegative overload. Callers that
        ''' need its inverted value must negate the result themselves.
        ''' </summary>
        Public Property Comp_RU() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_223.Comp_RUColumn), dt740_223.Comp_RUColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_223.Comp_RUColumn), value, dt740_223.Comp_RUColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
