' Defines a Telerik report whose only data input is a Dados object passed to its constructor. The
' constructor builds the designer layout, hands the finished report to Utils.SetDadosComuns, and
' then sets the Dados instance as the report's DataSource so the layout can read its properties.
' Dados groups the AnoLetivo string with nested objects for the Aluno, the EE, two Filiacao
' records and OutrosDados.
Namespace Relatorios.Alunos
Partial Public Class EB231
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These text box controls of the layout are Nothing until InitializeComponent assigns them.
    ''' WithEvents lets methods with Handles clauses receive their events, so a handler keeps
    ''' working only while the field keeps this name.
    ''' </summary>
    Private WithEvents TextBox143 As Telerik.Reporting.TextBox
    Private WithEvents TextBox144 As Telerik.Reporting.TextBox
    Private WithEvents TextBox145 As Telerik.Reporting.TextBox
    Private WithEvents TextBox146 As Telerik.Reporting.TextBox
    Private WithEvents TextBox147 As Telerik.Reporting.TextBox
    Private WithEvents TextBox148 As Telerik.Reporting.TextBox
    Private WithEvents TextBox149 As Telerik.Reporting.TextBox
    Private WithEvents TextBox150 As Telerik.Reporting.TextBox
    Private WithEvents TextBox151 As Telerik.Reporting.TextBox
    Private WithEvents TextBox152 As Telerik.Reporting.TextBox
    Private WithEvents TextBox153 As Telerik.Reporting.TextBox
    Private WithEvents TextBox154 As Telerik.Reporting.TextBox
    Private WithEvents TextBox155 As Telerik.Reporting.TextBox
    Private WithEvents TextBox156 As Telerik.Reporting.TextBox
    Private WithEvents TextBox157 As Telerik.Reporting.TextBox
    Private WithEvents TextBox158 As Telerik.Reporting.TextBox
    Private WithEvents TextBox159 As Telerik.Reporting.TextBox
    Private WithEvents TextBox160 As Telerik.Reporting.TextBox
    Private WithEvents TextBox161 As Telerik.Reporting.TextBox
    Private WithEvents TextBox162 As Telerik.Reporting.TextBox
    Private WithEvents TextBox163 As Telerik.Reporting.TextBox
    Private WithEvents TextBox166 As Telerik.Reporting.TextBox
    Private WithEvents TextBox165 As Telerik.Reporting.TextBox
    Private WithEvents TextBox167 As Telerik.Reporting.TextBox
    Private WithEvents TextBox168 As Telerik.Reporting.TextBox
    Private WithEvents TextBox169 As Telerik.Reporting.TextBox
    Private WithEvents TextBox170 As Telerik.Reporting.TextBox
    Private WithEvents TextBox172 As Telerik.Reporting.TextBox
    Private WithEvents TextBox173 As Telerik.Reporting.TextBox
    Private WithEvents TextBox174 As Telerik.Reporting.TextBox
    Private WithEvents TextBox171 As Telerik.Reporting.TextBox
    Private WithEvents TextBox175 As Telerik.Reporting.TextBox
    Private WithEvents TextBox176 As Telerik.Reporting.TextBox
    Private WithEvents TextBox179 As Telerik.Reporting.TextBox
    Private WithEvents TextBox180 As Telerik.Reporting.TextBox
    Private WithEvents TextBox181 As Telerik.Reporting.TextBox
    Private WithEvents TextBox177 As Telerik.Reporting.TextBox
    Private WithEvents TextBox178 As Telerik.Reporting.TextBox
    Private WithEvents TextBox182 As Telerik.Reporting.TextBox
    Private WithEvents TextBox183 As Telerik.Reporting.TextBox
    Private WithEvents TextBox184 As Telerik.Reporting.TextBox
    Private WithEvents TextBox185 As Telerik.Reporting.TextBox
    Private WithEvents TextBox186 As Telerik.Reporting.TextBox
    Private WithEvents TextBox187 As Telerik.Reporting.TextBox
    Private WithEvents TextBox188 As Telerik.Reporting.TextBox
    Private WithEvents TextBox189 As Telerik.Reporting.TextBox
    Private WithEvents TextBox190 As Telerik.Reporting.TextBox
    Private WithEvents TextBox191 As Telerik.Reporting.TextBox
    Private WithEvents TextBox192 As Telerik.Reporting.TextBox
    Private WithEvents TextBox193 As Telerik.Reporting.TextBox
    Private WithEvents TextBox194 As Telerik.Reporting.TextBox
    Private WithEvents TextBox195 As Telerik.Reporting.TextBox
    Private WithEvents TextBox196 As Telerik.Reporting.TextBox
    Private WithEvents TextBox197 As Telerik.Reporting.TextBox
    Private WithEvents TextBox198 As Telerik.Reporting.TextBox
    Private WithEvents TextBox199 As Telerik.Reporting.TextBox
    Private WithEvents TextBox200 As Telerik.Reporting.TextBox
    Private WithEvents TextBox201 As Telerik.Reporting.TextBox
    Private WithEvents TextBox202 As Telerik.Reporting.TextBox
    Private WithEvents TextBox203 As Telerik.Reporting.TextBox
    Private WithEvents TextBox204 As Telerik.Reporting.TextBox

    Partial Public Class Dados

        ''' <summary>
        ''' AnoLetivo has no initializer, so it is Nothing until the caller sets it, unlike the
        ''' object-valued properties below.
        ''' </summary>
        Public Property AnoLetivo As String

        ''' <summary>
        ''' Aluno is created with New when a Dados is built, so expressions that read its members
        ''' find an object rather than Nothing, unless a caller later assigns Nothing to the
        ''' property.
        ''' </summary>
        Public Property Aluno As New IdentificacaoAluno

        Public Property EE As New EncarregadoEducacao

        Public Property Filiacao1 As New Filiacao

        ''' <summary>
        ''' Filiacao2 is a second, independent instance of the same type as Filiacao1, so the two
        ''' records can hold different values.
        ''' </summary>
        Public Property Filiacao2 As New Filiacao

        Public Property OutrosDados As New OutrosDadosAluno


    End Class



    ''' <summary>
    ''' The order of calls matters. InitializeComponent must run first because it creates the
    ''' controls, and SetDadosComuns then receives the fully built report. DataSource is set last,
    ''' once the layout exists.
    ''' </summary>
    Public Sub New(ByVal dados As Dados)

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Utils.SetDadosComuns(Me)
        ' The report reads this one Dados object, and its properties, including those of the
        ' nested objects, are what the layout's binding expressions refer to.
        Me.DataSource = dados

    End Sub

End Class

End Namespace
