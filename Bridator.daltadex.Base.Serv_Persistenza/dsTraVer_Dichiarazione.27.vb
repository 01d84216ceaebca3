' Gives typed access to the _F24_014 table of dsTraVer_Dichiarazione and to its rows. On the table
' side, each DataColumn is exposed through a read-only property. Counting, indexing, adding,
' removing, enumerating and key lookup are all delegated to the standard Rows collection. The
' table creates row objects only through NewRowFromBuilder, so every row is a _F24_014Row, which
' caches its owning table in dtF24_014 and reaches its cells through these column properties. Each
' row property reads the cell, passes it with the column name to a DataRowBase helper, and writes
' the resulting object back to the cell.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _F24_014DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column property returns the DataColumn held in its field, with no lookup by name on
        ''' each call. A DataColumn belongs to exactly one table, so indexing a row of another table
        ''' instance with a column taken from this one throws ArgumentException. This includes rows
        ''' of a copy made by Clone, so always take columns from the table that owns the row.
        ''' </summary>
        Public ReadOnly Property CodUffACCColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodUffACC
            End Get
        End Property
        
        ''' <summary>
        ''' The field is returned as it stands, with no check. If it holds Nothing, a row indexed
        ''' with the result throws ArgumentNullException, so the field must be set before rows are
        ''' read through it.
        ''' </summary>
        Public ReadOnly Property CodAttoACCColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodAttoACC
            End Get
        End Property
        
        ''' <summary>
        ''' RateazACC1Column through RateazACC7Column are seven columns distinguished only by the
        ''' trailing digit 1 to 7. Each has its own property and its own field, so adding or
        ''' dropping one in the run means changing both the property and the field it returns.
        ''' </summary>
        Public ReadOnly Property RateazACC1Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazACC1
            End Get
        End Property
        
        Public ReadOnly Property RateazACC2Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazACC2
            End Get
        End Property
        
        Public ReadOnly Property RateazACC3Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazACC3
            End Get
        End Property
        
        Public ReadOnly Property RateazACC4Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazACC4
            End Get
        End Property
        
        Public ReadOnly Property RateazACC5Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazACC5
            End Get
        End Property
        
        Public ReadOnly Property RateazACC6Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazACC6
            End Get
        End Property
        
        Public ReadOnly Property RateazACC7Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazACC7
            End Get
        End Property
        
        Public ReadOnly Property DaVerOrigColumn() As System.Data.DataColumn
            Get
                Return Me.dcDaVerOrig
            End Get
        End Property
        
        ''' <summary>
        ''' IdOperazioneColumn and IdOperazioneSempColumn return two distinct fields, so a row can
        ''' hold different values in the two columns; code that needs them to agree has to write
        ''' both.
        ''' </summary>
        Public ReadOnly Property IdOperazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcIdOperazione
            End Get
        End Property
        
        Public ReadOnly Property IdOperazioneSempColumn() As System.Data.DataColumn
            Get
                Return Me.dcIdOperazioneSemp
            End Get
        End Property
        
        ''' <summary>
        ''' SezioneSemp01 to CreditoSemp01 form the first of ten blocks, numbered 01 to 10. Each
        ''' block has the same thirteen columns in the same order: Sezione, Tributo, Ente, Ravv,
        ''' ImmVar, Acc, Sal, NumImm, Rateaz, AnnoRif, Detraz, Debito, Credito. That is 130
        ''' properties in all. Block n's column is the same prefix with n as a two-digit suffix, for
        ''' example TributoSemp07Column for block 7.
        ''' </summary>
        Public ReadOnly Property SezioneSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp01
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp01
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp01
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp01
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp01
            End Get
        End Property
        
        Public ReadOnly Property AccSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp01
            End Get
        End Property
        
        Public ReadOnly Property SalSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp01
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp01
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp01
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp01
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp01
            End Get
        End Property
        
        ''' <summary>
        ''' DebitoSemp and CreditoSemp are the twelfth and thirteenth columns of every block. A
        ''' block's Debito and Credito values are therefore always addressed with the same two-digit
        ''' suffix, here 01.
        ''' </summary>
        Public ReadOnly Property DebitoSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp01
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp01Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp01
            End Get
        End Property
        
        ''' <summary>
        ''' Block 02 mirrors block 01 column for column. A column added to one block has to be added
        ''' to all ten at the same position, or the blocks stop lining up by suffix.
        ''' </summary>
        Public ReadOnly Property SezioneSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp02
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp02
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp02
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp02
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp02
            End Get
        End Property
        
        Public ReadOnly Property AccSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp02
            End Get
        End Property
        
        Public ReadOnly Property SalSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp02
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp02
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp02
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp02
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp02
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp02
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp02Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp02
            End Get
        End Property
        
        ''' <summary>
        ''' Block 03 keeps the same thirteen-column order. Only the suffix 03 changes in each
        ''' property name and in each field it returns.
        ''' </summary>
        Public ReadOnly Property SezioneSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp03
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp03
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp03
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp03
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp03
            End Get
        End Property
        
        Public ReadOnly Property AccSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp03
            End Get
        End Property
        
        Public ReadOnly Property SalSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp03
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp03
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp03
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp03
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp03
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp03
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp03Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp03
            End Get
        End Property
        
        Public ReadOnly Property SezioneSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp04
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp04
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp04
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp04
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp04
            End Get
        End Property
        
        Public ReadOnly Property AccSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp04
            End Get
        End Property
        
        Public ReadOnly Property SalSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp04
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp04
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp04
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp04
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp04
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp04
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp04Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp04
            End Get
        End Property
        
        ''' <summary>
        ''' Block 05 sits in the middle of the run. As in every block, its thirteen properties are
        ''' independent, so nothing keeps the values of one block consistent with another.
        ''' </summary>
        Public ReadOnly Property SezioneSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp05
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp05
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp05
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp05
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp05
            End Get
        End Property
        
        Public ReadOnly Property AccSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp05
            End Get
        End Property
        
        Public ReadOnly Property SalSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp05
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp05
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp05
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp05
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp05
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp05
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp05Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp05
            End Get
        End Property
        
        Public ReadOnly Property SezioneSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp06
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp06
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp06
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp06
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp06
            End Get
        End Property
        
        Public ReadOnly Property AccSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp06
            End Get
        End Property
        
        Public ReadOnly Property SalSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp06
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp06
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp06
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp06
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp06
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp06
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp06Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp06
            End Get
        End Property
        
        Public ReadOnly Property SezioneSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp07
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp07
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp07
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp07
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp07
            End Get
        End Property
        
        Public ReadOnly Property AccSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp07
            End Get
        End Property
        
        Public ReadOnly Property SalSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp07
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp07
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp07
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp07
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp07
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp07
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp07Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp07
            End Get
        End Property
        
        ''' <summary>
        ''' Block 08 repeats the layout. A mistyped suffix in a field reference, such as returning a
        ''' 07 field from an 08 property, would still compile, so check both names together when
        ''' editing.
        ''' </summary>
        Public ReadOnly Property SezioneSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp08
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp08
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp08
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp08
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp08
            End Get
        End Property
        
        Public ReadOnly Property AccSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp08
            End Get
        End Property
        
        Public ReadOnly Property SalSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp08
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp08
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp08
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp08
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp08
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp08
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp08Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp08
            End Get
        End Property
        
        Public ReadOnly Property SezioneSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp09
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp09
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp09
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp09
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp09
            End Get
        End Property
        
        Public ReadOnly Property AccSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp09
            End Get
        End Property
        
        Public ReadOnly Property SalSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp09
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp09
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp09
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp09
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp09
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp09
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp09Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp09
            End Get
        End Property
        
        ''' <summary>
        ''' Block 10 is the last block and also uses a two-digit suffix. A name built from the
        ''' prefix plus the block number padded to two digits, such as DebitoSemp10, matches for
        ''' every block from 1 to 10.
        ''' </summary>
        Public ReadOnly Property SezioneSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcSezioneSemp10
            End Get
        End Property
        
        Public ReadOnly Property TributoSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcTributoSemp10
            End Get
        End Property
        
        Public ReadOnly Property EnteSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcEnteSemp10
            End Get
        End Property
        
        Public ReadOnly Property RavvSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcRavvSemp10
            End Get
        End Property
        
        Public ReadOnly Property ImmVarSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcImmVarSemp10
            End Get
        End Property
        
        Public ReadOnly Property AccSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcAccSemp10
            End Get
        End Property
        
        Public ReadOnly Property SalSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcSalSemp10
            End Get
        End Property
        
        Public ReadOnly Property NumImmSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcNumImmSemp10
            End Get
        End Property
        
        Public ReadOnly Property RateazSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcRateazSemp10
            End Get
        End Property
        
        Public ReadOnly Property AnnoRifSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcAnnoRifSemp10
            End Get
        End Property
        
        Public ReadOnly Property DetrazSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcDetrazSemp10
            End Get
        End Property
        
        Public ReadOnly Property DebitoSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcDebitoSemp10
            End Get
        End Property
        
        Public ReadOnly Property CreditoSemp10Column() As System.Data.DataColumn
            Get
                Return Me.dcCreditoSemp10
            End Get
        End Property
        
        ''' <summary>
        ''' NumCerPA1Column to NumCerPA6Column are six columns numbered with a single digit, unlike
        ''' the two-digit Semp blocks. A name built by padding the number to two digits would
        ''' therefore not match them.
        ''' </summary>
        Public ReadOnly Property NumCerPA1Column() As System.Data.DataColumn
            Get
                Return Me.dcNumCerPA1
            End Get
        End Property
        
        Public ReadOnly Property NumCerPA2Column() As System.Data.DataColumn
            Get
                Return Me.dcNumCerPA2
            End Get
        End Property
        
        Public ReadOnly Property NumCerPA3Column() As System.Data.DataColumn
            Get
                Return Me.dcNumCerPA3
            End Get
        End Property
        
        Public ReadOnly Property NumCerPA4Column() As System.Data.DataColumn
            Get
                Return Me.dcNumCerPA4
            End Get
        End Property
        
        Public ReadOnly Property NumCerPA5Column() As System.Data.DataColumn
            Get
                Return Me.dcNumCerPA5
            End Get
        End Property
        
        Public ReadOnly Property NumCerPA6Column() As System.Data.DataColumn
            Get
                Return Me.dcNumCerPA6
            End Get
        End Property
        
        Public ReadOnly Property Filler20Column() As System.Data.DataColumn
            Get
                Return Me.dcFiller20
            End Get
        End Property
        
        Public ReadOnly Property RataGenerataColumn() As System.Data.DataColumn
            Get
                Return Me.dcRataGenerata
            End Get
        End Property
        
        Public ReadOnly Property CodFisCoobColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodFisCoob
            End Get
        End Property
        
        Public ReadOnly Property CodIdCoodColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodIdCood
            End Get
        End Property
        
        Public ReadOnly Property StatoTelDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoTelDich
            End Get
        End Property
        
        Public ReadOnly Property CodCabAddColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCabAdd
            End Get
        End Property
        
        Public ReadOnly Property RataRelativaAColumn() As System.Data.DataColumn
            Get
                Return Me.dcRataRelativaA
            End Get
        End Property
        
        ''' <summary>
        ''' CodiceIBANColumn and NoRipIBANColumn return two separate fields and are not linked by
        ''' any code in this class.
        ''' </summary>
        Public ReadOnly Property CodiceIBANColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodiceIBAN
            End Get
        End Property
        
        Public ReadOnly Property StatoOTPModF24Column() As System.Data.DataColumn
            Get
                Return Me.dcStatoOTPModF24
            End Get
        End Property
        
        Public ReadOnly Property VersatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcVersato
            End Get
        End Property
        
        Public ReadOnly Property SospesoColumn() As System.Data.DataColumn
            Get
                Return Me.dcSospeso
            End Get
        End Property
        
        ''' <summary>
        ''' SospesoFinoAColumn is a column of its own beside SospesoColumn. Setting one through a
        ''' row does not touch the other.
        ''' </summary>
        Public ReadOnly Property SospesoFinoAColumn() As System.Data.DataColumn
            Get
                Return Me.dcSospesoFinoA
            End Get
        End Property
        
        Public ReadOnly Property NoRipIBANColumn() As System.Data.DataColumn
            Get
                Return Me.dcNoRipIBAN
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_NumArcColumn, Sys_StoricoColumn and Sys_IdentityColumn are the columns for the
        ''' second, third and fourth values that FindByKey passes to Rows.Find, after ChiavePadre.
        ''' Rows.Find matches those values against the table's PrimaryKey columns by position, not
        ''' by name.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_StoricoColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Storico
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property KeyAutoDocColumn() As System.Data.DataColumn
            Get
                Return Me.dcKeyAutoDoc
            End Get
        End Property
        
        Public ReadOnly Property StatoArchColumn() As System.Data.DataColumn
            Get
                Return Me.dcStatoArch
            End Get
        End Property
        
        ''' <summary>
        ''' DatVarArchColumn and OraVarArchColumn are separate from the DatVar and OldOraVar columns
        ''' that the row properties below use. Writing one pair leaves the other untouched.
        ''' </summary>
        Public ReadOnly Property DatVarArchColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVarArch
            End Get
        End Property
        
        Public ReadOnly Property OraVarArchColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVarArch
            End Get
        End Property
        
        Public ReadOnly Property SiglaOpArchColumn() As System.Data.DataColumn
            Get
                Return Me.dcSiglaOpArch
            End Get
        End Property
        
        Public ReadOnly Property PubblicaColumn() As System.Data.DataColumn
            Get
                Return Me.dcPubblica
            End Get
        End Property
        
        Public ReadOnly Property NotificaColumn() As System.Data.DataColumn
            Get
                Return Me.dcNotifica
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows in the Deleted state, which stay in the
        ''' collection until AcceptChanges. A table with 3 rows, one of them deleted, still reports
        ''' 3 here.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a zero-based position in Rows; an index below 0, or equal to or above
        ''' Count, throws IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes
        ''' every row of this table a _F24_014Row. Deleted rows are returned too, and reading their
        ''' properties then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _F24_014Row
            Get
                Return CType(Me.Rows(index),_F24_014Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Builds the copy through the base Clone, which copies the schema but no rows. InitVars
        ''' then runs on the copy before it is returned, so no caller ever holds the copy before
        ''' that step has run.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' The cast holds only while the base Clone returns an instance of this same type; any
            ' other DataTable type would make CType throw InvalidCastException.
            Dim cln As _F24_014DataTable = CType(MyBase.Clone,_F24_014DataTable)
            ' InitVars runs on the copy, not on this table, and only after MyBase.Clone has built
            ' the copy's columns. Moving this call before the clone, or onto Me, would leave the
            ' copy without that step.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' NewRow creates a detached row with this table's schema and the columns' default values.
        ''' It goes through NewRowFromBuilder, so the cast to _F24_014Row holds. The row is not in
        ''' Rows until it is passed to Add_F24_014Row; until then Count does not include it and
        ''' FindByKey cannot find it.
        ''' </summary>
        Public Function New_F24_014Row() As _F24_014Row
            Return CType(Me.NewRow,_F24_014Row)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once and leaves it detached. Unlike
        ''' Delete on the row, this leaves no Deleted-state row behind, so GetChanges or a data
        ''' adapter update sees nothing to delete for it.
        ''' </summary>
        Public Sub Remove_F24_014Row(ByVal row As _F24_014Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Rows.Add attaches the row and gives it the Added state. It throws ArgumentException if
        ''' the row already belongs to a table. When constraints are enforced, it throws
        ''' ConstraintException if the row breaks a constraint, such as duplicating another row's
        ''' primary key values.
        ''' </summary>
        Public Sub Add_F24_014Row(ByVal row As _F24_014Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' For Each over the table uses the Rows enumerator, visiting rows in Rows order with
        ''' Deleted rows included. Items come back as Object; with Option Strict Off, a loop
        ''' variable typed _F24_014Row is converted implicitly.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The DataTable calls this whenever it needs a row object: from NewRow, from Rows.Add with
        ''' a value array, or while loading data. Every row of this table is therefore a
        ''' _F24_014Row, and the casts in Item, New_F24_014Row and FindByKey rely on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder( _
                    ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _F24_014Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it when it builds arrays of
        ''' rows. It must name the same type that NewRowFromBuilder creates, or storing those rows
        ''' into such arrays fails.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_F24_014Row)
        End Function
        
        ''' <summary>
        ''' Looks up one row by a four-part key: ChiavePadre, Sys_NumArc, Sys_Storico and
        ''' Sys_Identity, passed to Rows.Find in that order. The table's primary key must hold
        ''' exactly four columns in that same order. With no primary key, Find throws
        ''' MissingPrimaryKeyException; a key with a different number of columns makes it throw
        ''' ArgumentException.
        ''' </summary>
        Public Function FindByKey( _
                    ByVal ChiavePadre As String, _
                    ByVal Sys_NumArc As String, _
                    ByVal Sys_Storico As String, _
                    ByVal Sys_Identity As Integer) As _F24_014Row
            ' Rows.Find returns Nothing when no row matches, and CType of Nothing stays Nothing,
            ' so callers must test the result. For example, FindByKey("K1", "01", "0", 7) returns
            ' the row whose four key cells hold those values, or Nothing if no row does.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_NumArc, Sys_Storico, Sys_Identity}),_F24_014Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _F24_014Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Friend scope keeps construction inside this assembly. The DebuggerStepThrough attribute
        ''' on the class makes the debugger step over this constructor and every property below
        ''' instead of into them.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table through the builder. Me.Table is
            ' available only after this call, so the next line has to follow it.
            MyBase.New(rb)
            ' Caches the owning table as _F24_014DataTable so every property reaches its column
            ' through dtF24_014 without casting Me.Table on each access. The cast throws
            ' InvalidCastException if the builder belongs to a table of another type.
            Me.dtF24_014 = CType(Me.Table,_F24_014DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                ' Every getter below follows the same three steps: read the cell into obj, pass
                ' obj to GetFieldString with the column name, then assign obj back to the same
                ' cell if it no longer matches. A plain read is therefore no column write as far
                ' as the row is concerned, and ColumnChanging and ColumnChanged handlers on the
                ' table do not fire for it. Keep the three steps in this order so the cell holds
                ' obj as it stands after the conversion call.
                Dim obj As Object = Me(Me.dtF24_014.FLAGColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.FLAGColumn.ColumnName)
                ' This write-back runs only when obj changed, not on every read. On a row in the
                ' Deleted state the read above has already thrown, so nothing is written back.
                If Not Object.Equals(Me(Me.dtF24_014.FLAGColumn), obj) Then Me(Me.dtF24_014.FLAGColumn) = obj
                ' ret is computed before the write-back, so the caller receives the value
                ' GetFieldString derived from obj whether or not the cell is then rewritten.
                Return ret
            End Get
            Set
                ' Each setter first reads the current cell into obj, so SetField receives the
                ' present value, DBNull.Value included, alongside the new value and the column
                ' name. On a row in the Deleted state this read throws
                ' DeletedRowInaccessibleException, so nothing is stored.
                Dim obj As Object = Me(Me.dtF24_014.FLAGColumn)
                ' SetField gets obj, the new value and the column name. Whatever obj holds when it
                ' returns is what the next line stores in the cell.
                Me.SetField(obj, value, Me.dtF24_014.FLAGColumn.ColumnName)
                ' Unlike the getter's conditional write-back, this assignment always runs. Every
                ' set therefore fires ColumnChanging and ColumnChanged and turns an Unchanged row
                ' into Modified, even when the new value equals the old one. AllowDBNull and
                ' MaxLength are checked here, and so is key uniqueness when constraints are
                ' enforced.
                Me(Me.dtF24_014.FLAGColumn) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' DatVar repeats the FLAG pattern. Its text comes from GetFieldString, so callers should
        ''' not assume it equals the raw cell value or that DBNull shows through.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.DatVarColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.DatVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.DatVarColumn), obj) Then Me(Me.dtF24_014.DatVarColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.DatVarColumn)
                Me.SetField(obj, value, Me.dtF24_014.DatVarColumn.ColumnName)
                Me(Me.dtF24_014.DatVarColumn) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' Getter and setter follow the FLAG pattern step for step, with only the column changed. A
        ''' change to that pattern has to be repeated in every property of this class to keep them
        ''' alike.
        ''' </summary>
        Public Property OldOraVar() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.OldOraVarColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.OldOraVarColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.OldOraVarColumn), obj) Then Me(Me.dtF24_014.OldOraVarColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.OldOraVarColumn)
                Me.SetField(obj, value, Me.dtF24_014.OldOraVarColumn.ColumnName)
                Me(Me.dtF24_014.OldOraVarColumn) = obj
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.FlagEditColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.FlagEditColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.FlagEditColumn), obj) Then Me(Me.dtF24_014.FlagEditColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.FlagEditColumn)
                Me.SetField(obj, value, Me.dtF24_014.FlagEditColumn.ColumnName)
                Me(Me.dtF24_014.FlagEditColumn) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' ChiavePadre supplies the first of the four values FindByKey passes to Rows.Find, so
        ''' assigning it changes which key finds the row. With constraints enforced and ChiavePadre
        ''' among the primary key columns, a value duplicating another row's key makes the setter's
        ''' final assignment throw ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.ChiavePadreColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.ChiavePadreColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.ChiavePadreColumn), obj) Then Me(Me.dtF24_014.ChiavePadreColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.ChiavePadreColumn)
                Me.SetField(obj, value, Me.dtF24_014.ChiavePadreColumn.ColumnName)
                Me(Me.dtF24_014.ChiavePadreColumn) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' DataRif is typed as String here, so any conversion between the cell's stored value and
        ''' text is left to GetFieldString and SetField.
        ''' </summary>
        Public Property DataRif() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.DataRifColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.DataRifColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.DataRifColumn), obj) Then Me(Me.dtF24_014.DataRifColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.DataRifColumn)
                Me.SetField(obj, value, Me.dtF24_014.DataRifColumn.ColumnName)
                Me(Me.dtF24_014.DataRifColumn) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' NumVer is exposed as String like most properties here. Comparisons made on the returned
        ''' value are textual, so "10" sorts before "9".
        ''' </summary>
        Public Property NumVer() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.NumVerColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.NumVerColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.NumVerColumn), obj) Then Me(Me.dtF24_014.NumVerColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.NumVerColumn)
                Me.SetField(obj, value, Me.dtF24_014.NumVerColumn.ColumnName)
                Me(Me.dtF24_014.NumVerColumn) = obj
            End Set
        End Property
        
        Public Property InsMan() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.InsManColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.InsManColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.InsManColumn), obj) Then Me(Me.dtF24_014.InsManColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.InsManColumn)
                Me.SetField(obj, value, Me.dtF24_014.InsManColumn.ColumnName)
                Me(Me.dtF24_014.InsManColumn) = obj
            End Set
        End Property
        
        Public Property Stampato() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.StampatoColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.StampatoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.StampatoColumn), obj) Then Me(Me.dtF24_014.StampatoColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.StampatoColumn)
                Me.SetField(obj, value, Me.dtF24_014.StampatoColumn.ColumnName)
                Me(Me.dtF24_014.StampatoColumn) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the String properties around it, ModVer converts through GetFieldShort, and its
        ''' setter hands a Short to SetField as the value to store.
        ''' </summary>
        Public Property ModVer() As Short
            Get
                Dim obj As Object = Me(Me.dtF24_014.ModVerColumn)
                ' The write-back on the next line compares the cell with obj, not with ret, so
                ' whether the cell is rewritten depends only on what the conversion left in obj.
                Dim ret As Short = Me.GetFieldShort(obj, Me.dtF24_014.ModVerColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.ModVerColumn), obj) Then Me(Me.dtF24_014.ModVerColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.ModVerColumn)
                Me.SetField(obj, value, Me.dtF24_014.ModVerColumn.ColumnName)
                Me(Me.dtF24_014.ModVerColumn) = obj
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads the cell on every call rather than caching it, so a value written
        ''' through Me(column) directly is seen here on the next read.
        ''' </summary>
        Public Property CodAbi() As String
            Get
                Dim obj As Object = Me(Me.dtF24_014.CodAbiColumn)
                Dim ret As String = Me.GetFieldString(obj, Me.dtF24_014.CodAbiColumn.ColumnName)
                If Not Object.Equals(Me(Me.dtF24_014.CodAbiColumn), obj) Then Me(Me.dtF24_014.CodAbiColumn) = obj
                Return ret
            End Get
            Set
                Dim obj As Object = Me(Me.dtF24_014.CodAbiColumn)
                Me.SetField(obj, value, Me.dtF24_014.CodAbiColumn.ColumnName)
                Me(Me.dtF24_014.CodAbiColumn) = obj
            End Set
        End Property
        
    End Class
    
End Class
