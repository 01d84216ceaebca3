Option Strict Off
Option Explicit On

Partial Public Class ds740_217
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_217Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property E_MaxErogLib(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_MaxErogLibColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_MaxErogLibColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_MaxErogLibColumn), objWrk) Then Me(Me.dt740_217.E_MaxErogLibColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property E_SpeAsiliNido() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_SpeAsiliNidoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_SpeAsiliNidoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.E_SpeAsiliNidoColumn), objWrk) Then Me(Me.dt740_217.E_SpeAsiliNidoColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.E_SpeAsiliNidoColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.E_SpeAsiliNidoColumn.ColumnName)
                Me(Me.dt740_217.E_SpeAsiliNidoColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property E_SpeAsiliNido(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_SpeAsiliNidoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_SpeAsiliNidoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_SpeAsiliNidoColumn), objWrk) Then Me(Me.dt740_217.E_SpeAsiliNidoColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property E_EroLibReligio() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_EroLibReligioColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_EroLibReligioColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.E_EroLibReligioColumn), objWrk) Then Me(Me.dt740_217.E_EroLibReligioColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.E_EroLibReligioColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.E_EroLibReligioColumn.ColumnName)
                Me(Me.dt740_217.E_EroLibReligioColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property E_EroLibReligio(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_EroLibReligioColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_EroLibReligioColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_EroLibReligioColumn), objWrk) Then Me(Me.dt740_217.E_EroLibReligioColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property E_LimAssPers() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_LimAssPersColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_LimAssPersColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.E_LimAssPersColumn), objWrk) Then Me(Me.dt740_217.E_LimAssPersColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.E_LimAssPersColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.E_LimAssPersColumn.ColumnName)
                Me(Me.dt740_217.E_LimAssPersColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property E_LimAssPers(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_LimAssPersColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_LimAssPersColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_LimAssPersColumn), objWrk) Then Me(Me.dt740_217.E_LimAssPersColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property E_ImpMaxAssPers() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxAssPersColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxAssPersColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxAssPersColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxAssPersColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxAssPersColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.E_ImpMaxAssPersColumn.ColumnName)
                Me(Me.dt740_217.E_ImpMaxAssPersColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property E_ImpMaxAssPers(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxAssPersColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxAssPersColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxAssPersColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxAssPersColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property E_ImpMaxAttiSpo() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxAttiSpoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxAttiSpoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxAttiSpoColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxAttiSpoColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxAttiSpoColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.E_ImpMaxAttiSpoColumn.ColumnName)
                Me(Me.dt740_217.E_ImpMaxAttiSpoColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property E_ImpMaxAttiSpo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxAttiSpoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxAttiSpoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxAttiSpoColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxAttiSpoColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property E_ImpMaxIntImmo() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxIntImmoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxIntImmoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxIntImmoColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxIntImmoColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxIntImmoColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.E_ImpMaxIntImmoColumn.ColumnName)
                Me(Me.dt740_217.E_ImpMaxIntImmoColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property E_ImpMaxIntImmo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxIntImmoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxIntImmoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxIntImmoColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxIntImmoColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property E_ImpMaxStuUni() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxStuUniColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxStuUniColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxStuUniColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxStuUniColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxStuUniColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.E_ImpMaxStuUniColumn.ColumnName)
                Me(Me.dt740_217.E_ImpMaxStuUniColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property E_ImpMaxStuUni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.E_ImpMaxStuUniColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.E_ImpMaxStuUniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.E_ImpMaxStuUniColumn), objWrk) Then Me(Me.dt740_217.E_ImpMaxStuUniColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55Detra() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55DetraColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55DetraColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55DetraColumn), objWrk) Then Me(Me.dt740_217.One55DetraColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55DetraColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55DetraColumn.ColumnName)
                Me(Me.dt740_217.One55DetraColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55Detra(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55DetraColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55DetraColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55DetraColumn), objWrk) Then Me(Me.dt740_217.One55DetraColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55Riqua() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55RiquaColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55RiquaColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55RiquaColumn), objWrk) Then Me(Me.dt740_217.One55RiquaColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55RiquaColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55RiquaColumn.ColumnName)
                Me(Me.dt740_217.One55RiquaColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55Riqua(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55RiquaColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55RiquaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55RiquaColumn), objWrk) Then Me(Me.dt740_217.One55RiquaColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55Invo() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55InvoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55InvoColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55InvoColumn), objWrk) Then Me(Me.dt740_217.One55InvoColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55InvoColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55InvoColumn.ColumnName)
                Me(Me.dt740_217.One55InvoColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55Invo(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55InvoColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55InvoColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55InvoColumn), objWrk) Then Me(Me.dt740_217.One55InvoColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55Solari() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55SolariColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55SolariColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55SolariColumn), objWrk) Then Me(Me.dt740_217.One55SolariColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55SolariColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55SolariColumn.ColumnName)
                Me(Me.dt740_217.One55SolariColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55Solari(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55SolariColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55SolariColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55SolariColumn), objWrk) Then Me(Me.dt740_217.One55SolariColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55Clima() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55ClimaColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55ClimaColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55ClimaColumn), objWrk) Then Me(Me.dt740_217.One55ClimaColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55ClimaColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55ClimaColumn.ColumnName)
                Me(Me.dt740_217.One55ClimaColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55Clima(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55ClimaColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55ClimaColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55ClimaColumn), objWrk) Then Me(Me.dt740_217.One55ClimaColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55DetracNew() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55DetracNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55DetracNewColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55DetracNewColumn), objWrk) Then Me(Me.dt740_217.One55DetracNewColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55DetracNewColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55DetracNewColumn.ColumnName)
                Me(Me.dt740_217.One55DetracNewColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55DetracNew(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55DetracNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55DetracNewColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55DetracNewColumn), objWrk) Then Me(Me.dt740_217.One55DetracNewColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55RiquacNew() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55RiquacNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55RiquacNewColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55RiquacNewColumn), objWrk) Then Me(Me.dt740_217.One55RiquacNewColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55RiquacNewColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55RiquacNewColumn.ColumnName)
                Me(Me.dt740_217.One55RiquacNewColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55RiquacNew(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55RiquacNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55RiquacNewColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55RiquacNewColumn), objWrk) Then Me(Me.dt740_217.One55RiquacNewColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55InvocNew() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55InvocNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55InvocNewColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55InvocNewColumn), objWrk) Then Me(Me.dt740_217.One55InvocNewColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55InvocNewColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55InvocNewColumn.ColumnName)
                Me(Me.dt740_217.One55InvocNewColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55InvocNew(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55InvocNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55InvocNewColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55InvocNewColumn), objWrk) Then Me(Me.dt740_217.One55InvocNewColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55SolaricNew() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55SolaricNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55SolaricNewColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55SolaricNewColumn), objWrk) Then Me(Me.dt740_217.One55SolaricNewColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55SolaricNewColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55SolaricNewColumn.ColumnName)
                Me(Me.dt740_217.One55SolaricNewColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55SolaricNew(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55SolaricNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55SolaricNewColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55SolaricNewColumn), objWrk) Then Me(Me.dt740_217.One55SolaricNewColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property One55ClimacNew() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55ClimacNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55ClimacNewColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.One55ClimacNewColumn), objWrk) Then Me(Me.dt740_217.One55ClimacNewColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.One55ClimacNewColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.One55ClimacNewColumn.ColumnName)
                Me(Me.dt740_217.One55ClimacNewColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property One55ClimacNew(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.One55ClimacNewColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.One55ClimacNewColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.One55ClimacNewColumn), objWrk) Then Me(Me.dt740_217.One55ClimacNewColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property Inqui1_E_ImpoIni() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_ImpoIniColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui1_E_ImpoIniColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.Inqui1_E_ImpoIniColumn), objWrk) Then Me(Me.dt740_217.Inqui1_E_ImpoIniColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_ImpoIniColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.Inqui1_E_ImpoIniColumn.ColumnName)
                Me(Me.dt740_217.Inqui1_E_ImpoIniColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property Inqui1_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_ImpoIniColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui1_E_ImpoIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.Inqui1_E_ImpoIniColumn), objWrk) Then Me(Me.dt740_217.Inqui1_E_ImpoIniColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property Inqui1_E_ImpoFin() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_ImpoFinColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui1_E_ImpoFinColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.Inqui1_E_ImpoFinColumn), objWrk) Then Me(Me.dt740_217.Inqui1_E_ImpoFinColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_ImpoFinColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.Inqui1_E_ImpoFinColumn.ColumnName)
                Me(Me.dt740_217.Inqui1_E_ImpoFinColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property Inqui1_E_ImpoFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_ImpoFinColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui1_E_ImpoFinColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.Inqui1_E_ImpoFinColumn), objWrk) Then Me(Me.dt740_217.Inqui1_E_ImpoFinColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property Inqui1_E_Detraz() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_DetrazColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui1_E_DetrazColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.Inqui1_E_DetrazColumn), objWrk) Then Me(Me.dt740_217.Inqui1_E_DetrazColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_DetrazColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.Inqui1_E_DetrazColumn.ColumnName)
                Me(Me.dt740_217.Inqui1_E_DetrazColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property Inqui1_E_Detraz(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui1_E_DetrazColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui1_E_DetrazColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.Inqui1_E_DetrazColumn), objWrk) Then Me(Me.dt740_217.Inqui1_E_DetrazColumn) = objWrk
                Return valRetCast
            End Get
        End Property

        Public Property Inqui2_E_ImpoIni() As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui2_E_ImpoIniColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui2_E_ImpoIniColumn.ColumnName, False)
                If Not Object.Equals(Me(Me.dt740_217.Inqui2_E_ImpoIniColumn), objWrk) Then Me(Me.dt740_217.Inqui2_E_ImpoIniColumn) = objWrk
                Return valRetCast
            End Get
            Set(ByVal value As Decimal)
                Dim objWrk As Object = Me(Me.dt740_217.Inqui2_E_ImpoIniColumn)
                MyBase.SetField(objWrk, value, Me.dt740_217.Inqui2_E_ImpoIniColumn.ColumnName)
                Me(Me.dt740_217.Inqui2_E_ImpoIniColumn) = objWrk
            End Set
        End Property

        Public ReadOnly Property Inqui2_E_ImpoIni(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim objWrk As Object = Me(Me.dt740_217.Inqui2_E_ImpoIniColumn)
                Dim valRetCast = MyBase.GetFieldDec(objWrk, Me.dt740_217.Inqui2_E_ImpoIniColumn.ColumnName, bolNegative)
                If Not Object.Equals(Me(Me.dt740_217.Inqui2_E_ImpoIniColumn), objWrk) Then Me(Me.dt740_217.Inqui2_E_ImpoIniColumn) = objWrk
                Return valRetCast
            End Get
        End Property

    End Class

End Class
