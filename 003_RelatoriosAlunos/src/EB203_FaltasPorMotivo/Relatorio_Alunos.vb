Imports MilaLia.DbLayer

Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Public Class Relatorio_Alunos
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each control is declared Friend WithEvents, so any Handles-clause handler follows whichever
    ''' instance is assigned to the field, and other code in the same assembly can read or replace
    ''' it.
    ''' </summary>
    Friend WithEvents txtAluno15 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The numeric suffix is all that ties a txtNumProcesso box to the txtAluno box of the same
    ''' number, so renaming one side of a pair alone breaks that match.
    ''' </summary>
    Friend WithEvents txtNumProcesso17 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno17 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso18 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno18 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso19 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno19 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso20 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno20 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso21 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno21 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso22 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno22 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso23 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno23 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso24 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno24 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso25 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox241 and TextBox20 carry generic designer names with no slot suffix, so they stand
    ''' outside the numbered pair sequence even though they are declared between pairs.
    ''' </summary>
    Friend WithEvents TextBox241 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Slot 16 is declared after slot 25. Field declaration order has no effect on behaviour, so it
    ''' can stay here. Renumbering it to match its position would break the one-to-one match between
    ''' suffix and slot.
    ''' </summary>
    Friend WithEvents txtNumProcesso16 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox114 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Slots 26 to 30 continue the sequence after the block of unnumbered boxes above. Together
    ''' with slot 31 they complete the 31 pairs.
    ''' </summary>
    Friend WithEvents txtNumProcesso26 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno26 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso27 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno27 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso28 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno28 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso29 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno29 As Telerik.Reporting.TextBox
    Friend WithEvents txtNumProcesso30 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno30 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' From here to Panel1, the boxes follow no pairing scheme. Adding, removing or reordering one
    ''' of them leaves the numbered slots and their one-to-one suffix match untouched.
    ''' </summary>
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox171 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox119 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox120 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox122 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox123 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox127 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox129 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox131 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox132 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox133 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox139 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox140 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Panel1 is a Telerik Reporting container item that can group other report items, and Shape3
    ''' is a Telerik Reporting drawing item. Neither is a TextBox, so neither belongs to the slot
    ''' pairs.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    ''' <summary>
    ''' TextBox62 and TextBox155 sit between the panel and shape and the last pair but take no slot
    ''' number, so moving them does not shift the slot sequence.
    ''' </summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Slot 31 is the highest suffix and equals NumeroColunasDisponiveis. Lowering the constant
    ''' without removing this pair, or raising it without adding pair 32, leaves the declared
    ''' controls and the constant out of step.
    ''' </summary>
    Friend WithEvents txtNumProcesso31 As Telerik.Reporting.TextBox
    Friend WithEvents txtAluno31 As Telerik.Reporting.TextBox


End Class
End Namespace
