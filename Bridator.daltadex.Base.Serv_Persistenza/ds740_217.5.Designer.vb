Option Strict Off
Option Explicit On

Partial Public Class ds740_217
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_217Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property ScheSolariNew(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.ScheSolariNewColumn), dt740_217.ScheSolariNewColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ClimaInvBioNew As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.ClimaInvBioNewColumn), dt740_217.ClimaInvBioNewColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_217.ClimaInvBioNewColumn), value, dt740_217.ClimaInvBioNewColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ClimaInvBioNew(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.ClimaInvBioNewColumn), dt740_217.ClimaInvBioNewColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseInfissi As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.SpeseInfissiColumn), dt740_217.SpeseInfissiColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_217.SpeseInfissiColumn), value, dt740_217.SpeseInfissiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseInfissi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.SpeseInfissiColumn), dt740_217.SpeseInfissiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeseCaldaieCond As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.SpeseCaldaieCondColumn), dt740_217.SpeseCaldaieCondColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_217.SpeseCaldaieCondColumn), value, dt740_217.SpeseCaldaieCondColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeseCaldaieCond(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.SpeseCaldaieCondColumn), dt740_217.SpeseCaldaieCondColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_LimSpeAFAM As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_LimSpeAFAMColumn), dt740_217.P_LimSpeAFAMColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_217.P_LimSpeAFAMColumn), value, dt740_217.P_LimSpeAFAMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_LimSpeAFAM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_LimSpeAFAMColumn), dt740_217.P_LimSpeAFAMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ImpMaxAFAM As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_ImpMaxAFAMColumn), dt740_217.P_ImpMaxAFAMColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_217.P_ImpMaxAFAMColumn), value, dt740_217.P_ImpMaxAFAMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ImpMaxAFAM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_ImpMaxAFAMColumn), dt740_217.P_ImpMaxAFAMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ImpInfRic As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_ImpInfRicColumn), dt740_217.P_ImpInfRicColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_217.P_ImpInfRicColumn), value, dt740_217.P_ImpInfRicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ImpInfRic(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_ImpInfRicColumn), dt740_217.P_ImpInfRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_ImpArredoR1 As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_ImpArredoR1Column), dt740_217.P_ImpArredoR1Column.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(Me.dt740_217.P_ImpArredoR1Column), value, dt740_217.P_ImpArredoR1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_ImpArredoR1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt740_217.P_ImpArredoR1Column), dt740_217.P_ImpArredoR1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt740_217.Sys_IdentityColumn), dt740_217.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(Me.dt740_217.Sys_IdentityColumn), value, dt740_217.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
