' Builds a Telerik report whose address, reference, date, subject, contact and student items all
' use one font family name chosen by the caller.
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.RelatorioOficioAlunos
Partial Public Class Relatorio 
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Only the font family name changes; each item keeps its designed size and style.
    ''' </summary>
    Public Sub New(ByVal TipoLetra As String)
        '
        ' Necessário para o suporte do Telerik Reporting
        '
        InitializeComponent()

        ' Definir tipo de letra
        Me.htxtMorada.Style.Font.Name = TipoLetra
        ' These assignments follow InitializeComponent, which builds the report items, so the
        ' caller's font replaces the designed one.
        Me.lbAssunto.Style.Font.Name = TipoLetra
        Me.lbVRef.Style.Font.Name = TipoLetra
        Me.lbNRef.Style.Font.Name = TipoLetra
        Me.lbData.Style.Font.Name = TipoLetra
        Me.txtVRef.Style.Font.Name = TipoLetra
        Me.txtNRef.Style.Font.Name = TipoLetra
        Me.txtData.Style.Font.Name = TipoLetra
        Me.txtAssunto.Style.Font.Name = TipoLetra
        Me.txtMorada.Style.Font.Name = TipoLetra
        Me.txtTelefone.Style.Font.Name = TipoLetra
        Me.txtFax.Style.Font.Name = TipoLetra
        Me.txtEMail.Style.Font.Name = TipoLetra
        Me.lblAluno.Style.Font.Name = TipoLetra

    End Sub

End Class
End Namespace
