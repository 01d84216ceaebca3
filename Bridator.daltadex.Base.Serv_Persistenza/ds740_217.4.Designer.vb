Partial Public Class ds740_217
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_217Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property AliqDetrCod6() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod6Column), Me.dt740_217.AliqDetrCod6Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.AliqDetrCod6Column), value, Me.dt740_217.AliqDetrCod6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrCod6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod6Column), Me.dt740_217.AliqDetrCod6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliqDetrCod8_10() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod8_10Column), Me.dt740_217.AliqDetrCod8_10Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.AliqDetrCod8_10Column), value, Me.dt740_217.AliqDetrCod8_10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrCod8_10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod8_10Column), Me.dt740_217.AliqDetrCod8_10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliqDetrCod7() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod7Column), Me.dt740_217.AliqDetrCod7Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.AliqDetrCod7Column), value, Me.dt740_217.AliqDetrCod7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrCod7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod7Column), Me.dt740_217.AliqDetrCod7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliqDetrCod9_11() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod9_11Column), Me.dt740_217.AliqDetrCod9_11Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.AliqDetrCod9_11Column), value, Me.dt740_217.AliqDetrCod9_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrCod9_11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod9_11Column), Me.dt740_217.AliqDetrCod9_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliqDetrCod15() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod15Column), Me.dt740_217.AliqDetrCod15Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.AliqDetrCod15Column), value, Me.dt740_217.AliqDetrCod15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrCod15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod15Column), Me.dt740_217.AliqDetrCod15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliqDetrCod1611718() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod1611718Column), Me.dt740_217.AliqDetrCod1611718Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.AliqDetrCod1611718Column), value, Me.dt740_217.AliqDetrCod1611718Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliqDetrCod1611718(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliqDetrCod1611718Column), Me.dt740_217.AliqDetrCod1611718Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_SpeseAbbPub() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_SpeseAbbPubColumn), Me.dt740_217.P_SpeseAbbPubColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_SpeseAbbPubColumn), value, Me.dt740_217.P_SpeseAbbPubColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_SpeseAbbPub(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_SpeseAbbPubColumn), Me.dt740_217.P_SpeseAbbPubColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ErogOnulsAli() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogOnulsAliColumn), Me.dt740_217.P_ErogOnulsAliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_ErogOnulsAliColumn), value, Me.dt740_217.P_ErogOnulsAliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ErogOnulsAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogOnulsAliColumn), Me.dt740_217.P_ErogOnulsAliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ErogOnuls() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogOnulsColumn), Me.dt740_217.P_ErogOnulsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_ErogOnulsColumn), value, Me.dt740_217.P_ErogOnulsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ErogOnuls(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogOnulsColumn), Me.dt740_217.P_ErogOnulsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ErogLibCOVID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogLibCOVIDColumn), Me.dt740_217.P_ErogLibCOVIDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_ErogLibCOVIDColumn), value, Me.dt740_217.P_ErogLibCOVIDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ErogLibCOVID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogLibCOVIDColumn), Me.dt740_217.P_ErogLibCOVIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ErogVolonAli() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogVolonAliColumn), Me.dt740_217.P_ErogVolonAliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_ErogVolonAliColumn), value, Me.dt740_217.P_ErogVolonAliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ErogVolonAli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogVolonAliColumn), Me.dt740_217.P_ErogVolonAliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ErogVolon() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogVolonColumn), Me.dt740_217.P_ErogVolonColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_ErogVolonColumn), value, Me.dt740_217.P_ErogVolonColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ErogVolon(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ErogVolonColumn), Me.dt740_217.P_ErogVolonColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AliErogONLUS() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliErogONLUSColumn), Me.dt740_217.AliErogONLUSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.AliErogONLUSColumn), value, Me.dt740_217.AliErogONLUSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AliErogONLUS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.AliErogONLUSColumn), Me.dt740_217.AliErogONLUSColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_DetBonusVerde() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_DetBonusVerdeColumn), Me.dt740_217.P_DetBonusVerdeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_DetBonusVerdeColumn), value, Me.dt740_217.P_DetBonusVerdeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_DetBonusVerde(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_DetBonusVerdeColumn), Me.dt740_217.P_DetBonusVerdeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ImpSpeVerde() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ImpSpeVerdeColumn), Me.dt740_217.P_ImpSpeVerdeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_ImpSpeVerdeColumn), value, Me.dt740_217.P_ImpSpeVerdeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ImpSpeVerde(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_ImpSpeVerdeColumn), Me.dt740_217.P_ImpSpeVerdeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_MaxSisma110() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_MaxSisma110Column), Me.dt740_217.P_MaxSisma110Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.P_MaxSisma110Column), value, Me.dt740_217.P_MaxSisma110Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_MaxSisma110(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.P_MaxSisma110Column), Me.dt740_217.P_MaxSisma110Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property One55Sisma1() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55Sisma1Column), Me.dt740_217.One55Sisma1Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.One55Sisma1Column), value, Me.dt740_217.One55Sisma1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property One55Sisma1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55Sisma1Column), Me.dt740_217.One55Sisma1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property One55Sisma2() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55Sisma2Column), Me.dt740_217.One55Sisma2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.One55Sisma2Column), value, Me.dt740_217.One55Sisma2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property One55Sisma2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55Sisma2Column), Me.dt740_217.One55Sisma2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property One55Interventi() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55InterventiColumn), Me.dt740_217.One55InterventiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.One55InterventiColumn), value, Me.dt740_217.One55InterventiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property One55Interventi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55InterventiColumn), Me.dt740_217.One55InterventiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property One55Facciate() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55FacciateColumn), Me.dt740_217.One55FacciateColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.One55FacciateColumn), value, Me.dt740_217.One55FacciateColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property One55Facciate(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55FacciateColumn), Me.dt740_217.One55FacciateColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property One55MaggSisma() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55MaggSismaColumn), Me.dt740_217.One55MaggSismaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.One55MaggSismaColumn), value, Me.dt740_217.One55MaggSismaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property One55MaggSisma(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.One55MaggSismaColumn), Me.dt740_217.One55MaggSismaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ScheSolariNew() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt740_217.ScheSolariNewColumn), Me.dt740_217.ScheSolariNewColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt740_217.ScheSolariNewColumn), value, Me.dt740_217.ScheSolariNewColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
