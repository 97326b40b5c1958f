/*
 * Binds the Products data to the grid on load, then adjusts the first sheet's columns and colors.
 * The export button takes a path from saveFileDialog1, puts it in the sheet's PDF print settings
 * and prints the sheet. When the grid reports that printing has ended, the print message handler
 * offers to open that same path, so it relies on the dialog still holding the last chosen file
 * name.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Drawing;
using System.Windows.Forms;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.CellType;
using FarPoint.Win.Spread.Model;
using SpreadWinDemo.Databinding;
using System.Diagnostics;

namespace SpreadWinDemo.PDFExport
{
    public partial class PDFExport : Form
    {
        public PDFExport()
        {
            InitializeComponent();
        }

        private void PDFExport_Load(object sender, EventArgs e)
        {
            // Binding comes first so the column settings below act on the columns it creates; the
            // fixed indexes 0, 1 and 8 follow that table's column order.
            FpSpread1.DataSource = Databinding.Databinding.GetNWINDData("Products");
            FpSpread1.ScrollBarTrackPolicy = ScrollBarTrackPolicy.Both;
            //Hide the ProductID Column
            FpSpread1.Sheets[0].Columns[0].Visible = false;
            //Enable ProductName Column Sorting
            FpSpread1.Sheets[0].Columns[1].AllowAutoSort = true;
            //Enable Category Column Filtering
            FpSpread1.Sheets[0].Columns[8].AllowAutoFilter = true;
            //Auto-Fit the Columns
            for (int i = 0; i < FpSpread1.Sheets[0].ColumnCount; i++)
            {
                // Each width is taken from the bound content, so this loop has to run after
                // binding.
                FpSpread1.Sheets[0].Columns[i].Width = FpSpread1.Sheets[0].GetPreferredColumnWidth(i);
            }
            //Set the Default Color of the Sheet
            FpSpread1.Sheets[0].DefaultStyle.BackColor = Color.AliceBlue;
        }

        private void FpSpread1_PrintMessageBox(object sender, PrintMessageBoxEventArgs e)
        {
            //Offer to open the PDF file when the print process is complete
            if (!e.BeginPrinting)
            {
                if (DialogResult.Yes == MessageBox.Show("Would you like to view your PDF File now?", "PDF Export Complete", MessageBoxButtons.YesNo))
                {
                    // Opens the chosen PDF with whatever program Windows associates with the file.
                    Process.Start(saveFileDialog1.FileName);
                }
            }
        }

        private void button1_Click(object sender, EventArgs e)
        {
            saveFileDialog1.Title = "Save Spread to PDF Format";
            saveFileDialog1.Filter = "Pdf File |*.pdf";
            //Prompt for File Name and Location
            if (DialogResult.OK == saveFileDialog1.ShowDialog())
            {
                //Set the PrintInfo settings
                PrintInfo printInfo = new PrintInfo();
                printInfo.PrintToPdf = true;
                printInfo.PdfWriteMode = PdfWriteMode.New;
                printInfo.PdfWriteTo = PdfWriteTo.File;
                printInfo.PdfFileName = saveFileDialog1.FileName;
                //Assign the settings to the first sheet
                FpSpread1.Sheets[0].PrintInfo = printInfo;
                // Prints with the PrintInfo just assigned, so the output goes to the chosen PDF
                // file and the PrintMessageBox handler above is raised during the print.
                FpSpread1.PrintSheet(0);
            }
        }
    }
}
