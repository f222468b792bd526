Imports System.Drawing.Printing

Public Class Form1
    'Variável para indicar o número da página
    Dim intNumeroPagina As Integer

    Private Sub ImprimirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimirToolStripMenuItem.Click
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        PrintDialog1.AllowSomePages = True

        'Abrir o diálogo para o utilizador escolher as definições de impressão
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Mono's previews leave their own controller on the document: print to the printer.
            PrintDocument1.PrintController = New StandardPrintController()
            'Imprimir o que foi desenhado no objeto PrintDocument1
            PrintDocument1.Print()
        End If
    End Sub

    'Evento chamado quando o método PrintDocument1.Print é chamado
    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        'Inicializar o identificador de página
        intNumeroPagina = 0
    End Sub


    'Evento chamado quando a impressão termina
    Private Sub PrintDocument1_EndPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.EndPrint
        ' Previews also raise EndPrint, so this message appears after each preview as well.
        ' Shown once the job has returned: a modal box inside EndPrint lets Mono's preview
        ' repaint and start the job again, which leaves the preview blank.
        BeginInvoke(Sub() MsgBox("Impressão finalizada."))
    End Sub


    'Evento lançado quando está a imprimir
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Incrementar o contador de páginas
        intNumeroPagina = intNumeroPagina + 1

        'Verificar qual é a página
        Select Case intNumeroPagina
            Case 1
                ' Units are hundredths of an inch, so this is a 5-inch square 2 inches from the
                ' origin.
                e.Graphics.FillRectangle(Brushes.Red, New Rectangle(200, 200, 500, 500))
                ' True makes PrintPage fire again; False on the second page ends the job at two
                ' pages.
                e.HasMorePages = True 'Diz ao objeto PrintDocument1 que existem mais páginas para imprimir
            Case 2
                e.Graphics.FillRectangle(Brushes.Blue, New Rectangle(200, 200, 500, 500))
                e.HasMorePages = False 'Indica que não existem mais páginas
        End Select

    End Sub

    'Evento executado quando o utilizador pretende visualizar a impressão
    Private Sub VisualizarImpressãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VisualizarImpressãoToolStripMenuItem.Click
        ' I.
        ' Primeira forma de fazer uma visualização.

        ' The previous job may have left its preview controller on the document under Mono:
        ' the preview only sets its own over a plain controller.
        PrintDocument1.PrintController = New StandardPrintController()
        'Associar o componente de Preview ao Printdocument
        PrintPreviewDialog1.Document = PrintDocument1
        'Visualizar
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ' II.
    'Segunda forma de fazer uma visualização. Criar um formulário que se irá aproveitar para 
    'customizar a barra de ferramentas da visualização
    Private Sub CustomizarAVisualizaçãoDaImpressãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomizarAVisualizaçãoDaImpressãoToolStripMenuItem.Click
        'Mostrar o formulário 
        Dim objFormulario As New Form2
        ' The preview runs the same BeginPrint and PrintPage handlers, so it shows the same two
        ' pages; under Mono it sets its own controller only over a plain one.
        PrintDocument1.PrintController = New StandardPrintController()
        objFormulario.PrintPreviewControl1.Document = PrintDocument1
        ' Shown modeless, so each click opens another window.
        objFormulario.Show()
    End Sub

    'Evento executado quando o utilizador quer configurar a página para impressão
    Private Sub ConfigurarPáginaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigurarPáginaToolStripMenuItem.Click

        'Associar ao objeto que armazena a configuração da página
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
        'Mostrar o diálogo de configuração da página.
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PageSetupDialog1.PrinterSettings
            ' Printing and both previews use these page settings.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
        End If
    End Sub

End Class
