' Declares, inside the partial dataset dsTmpTraPF, a nested data table named X803RG whose only
' members here are two Friend constructors.
#Region "Imports"

Option Strict Off
Imports Bridator.Framework.Base.Serv_DefBase

#End Region

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " X803RG "
    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class X803RGDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Campi della tabella "

#End Region

#Region " Costruttori "

        ''' <summary>
        ''' Names the base table X803RG and calls InitClass, then sets the same NomeDatabase and
        ''' OrdineAggiornamento values as the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X803RG")
            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Only the name is taken from the given table, InitClass is not called, and a Nothing
        ''' argument throws when TableName is read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

#End Region

#Region " Eventi della tabella"

#End Region

#Region " Metodi della classe "

#End Region

    End Class

#End Region

End Class
