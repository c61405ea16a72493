' Stand-in for Visual Basic PowerPacks' PrintForm (assembly Microsoft.VisualBasic.PowerPacks.Vs): a component that
' prints an image of a form through System.Drawing.Printing, to the printer, a print preview or a file.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Enum PrintOption
            ClientAreaOnly
        End Enum

        Private mDocumentName As String = "document"
        Private mForm As System.Windows.Forms.Form
        Private mPrintAction As System.Drawing.Printing.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Private mPrinterSettings As System.Drawing.Printing.PrinterSettings
        Private mPrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName() As String
            Get
                Return mDocumentName
            End Get
            Set(ByVal value As String)
                mDocumentName = value
            End Set
        End Property

        Public Property Form() As System.Windows.Forms.Form
            Get
                Return mForm
            End Get
            Set(ByVal value As System.Windows.Forms.Form)
                mForm = value
            End Set
        End Property

        Public Property PrintAction() As System.Drawing.Printing.PrintAction
            Get
                Return mPrintAction
            End Get
            Set(ByVal value As System.Drawing.Printing.PrintAction)
                mPrintAction = value
            End Set
        End Property

        ' Nothing (no saved settings) prints with the default printer's settings.
        Public Property PrinterSettings() As System.Drawing.Printing.PrinterSettings
            Get
                Return mPrinterSettings
            End Get
            Set(ByVal value As System.Drawing.Printing.PrinterSettings)
                mPrinterSettings = value
            End Set
        End Property

        ' The file written when PrintAction is PrintToFile.
        Public Property PrintFileName() As String
            Get
                Return mPrintFileName
            End Get
            Set(ByVal value As String)
                mPrintFileName = value
            End Set
        End Property

        ' Prints the client area of printForm (its controls drawn back to front on its back colour) as one page, placed
        ' at the page's margins. ClientAreaOnly is the only option there is here.
        Public Sub Print(ByVal printForm As System.Windows.Forms.Form, ByVal printFormOption As PrintOption)
            ' The framework's Bitmap (on Mono the program's own name stands for stubs/MonoWinForms/Bitmap.vb).
            Dim image As System.Drawing.Image = CType(System.Activator.CreateInstance(GetType(System.Drawing.Image).Assembly.GetType("System.Drawing.Bitmap"), printForm.ClientSize.Width, printForm.ClientSize.Height), System.Drawing.Image)
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(image)
                g.Clear(printForm.BackColor)
            End Using
            For i As Integer = printForm.Controls.Count - 1 To 0 Step -1
                If printForm.Controls(i).Visible Then printForm.Controls(i).DrawToBitmap(CObj(image), printForm.Controls(i).Bounds)
            Next

            Using doc As New System.Drawing.Printing.PrintDocument
                doc.DocumentName = mDocumentName
                If mPrinterSettings IsNot Nothing Then doc.PrinterSettings = mPrinterSettings
                AddHandler doc.PrintPage, Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                                              e.Graphics.DrawImage(image, e.MarginBounds.Location)
                                              e.HasMorePages = False
                                          End Sub
                Select Case mPrintAction
                    Case System.Drawing.Printing.PrintAction.PrintToPreview
                        Using dlg As New System.Windows.Forms.PrintPreviewDialog
                            dlg.Document = doc
                            dlg.ShowDialog()
                        End Using
                    Case System.Drawing.Printing.PrintAction.PrintToFile
                        doc.PrinterSettings.PrintToFile = True
                        doc.PrinterSettings.PrintFileName = mPrintFileName
                        doc.Print()
                    Case Else
                        doc.Print()
                End Select
            End Using
        End Sub
    End Class

End Namespace
