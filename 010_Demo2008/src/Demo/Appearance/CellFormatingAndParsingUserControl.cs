/*
 * Binds a grid to the User table and shows the stored gender code two ways. CellFormatting turns
 * the code into display text for one cell and into a background color for another. CellParsing
 * turns edited text back into a one-letter code. Each edit is committed as soon as its formatted
 * value changes.
 */
namespace Demo.Appearance
{
    using System;
    using System.ComponentModel;
	using GrapeCity.Win.MultiRow;
	using System.Drawing;

	public class CellFormatingAndParsingUserControl : DemoBaseUserControl
    {
        private System.ComponentModel.IContainer components = null;
        private GrapeCity.Win.MultiRow.GcMultiRow gcMultiRow1;
        private SampleDataSet sampleDataSet;
        private Demo.SampleDataSetTableAdapters.UserTableAdapter UserTableAdapter;
        private System.Windows.Forms.BindingSource UserBindingSource;

        /// <summary>
        /// Parsing compares edited text against the female string exactly, so any other text is
        /// stored as "M".
        /// </summary>
        private string male = "Male";
        private string female = "Female";

		public CellFormatingAndParsingUserControl()
            : base()
        {
            this.InitializeComponent();
        }

        private void CellFormatingAndParsingUserControl_Load(object sender, EventArgs e)
        {
			gcMultiRow1.Template = new CellFormattingAndParsingTemplate() as GrapeCity.Win.MultiRow.Template;
			gcMultiRow1.DataSource = UserBindingSource;
			gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1";
			gcMultiRow1.FreezeLines = new GrapeCity.Win.MultiRow.FreezeLines(new Line(LineStyle.None, Color.Transparent));
			gcMultiRow1.AllowUserToAddRows = false;

			// The table is filled after the grid is bound, and ClearBeforeFill empties it first.
			this.UserTableAdapter.Fill(this.sampleDataSet.User);
		}

		private void gcMultiRow1_CellFormatting(object sender, CellFormattingEventArgs e)
		{
			if (e.Scope == CellScope.Cell)
			{
				if (e.CellName == "genderText" && e.Value != null)
				{
					// Only the value "F" shows as female; every other non-null value, "M"
					// included, shows as male.
					if (object.Equals(e.Value, "F"))
					{
						e.Value = female;
					}
					else
					{
						e.Value = male;
					}

					// FormattingApplied property to True causes formatted value to display.  
					e.FormattingApplied = true;
				}
				// This cell's value is left as it is; only its background color follows the code.
				if (e.CellName == "genderColor" && e.Value != null)
				{
					if (object.Equals(e.Value, "F"))
					{
						e.CellStyle.BackColor = Color.Yellow;
					}
					else
					{
						e.CellStyle.BackColor = Color.Orange;
					}

					// FormattingApplied property to True causes formatted value to display.  
					e.FormattingApplied = true;
				}
			}
		}

		private void gcMultiRow1_CellParsing(object sender, CellParsingEventArgs e)
		{
			if (e.Scope == CellScope.Cell && e.Value != null)
			{
				if (e.CellName == "genderText")
				{
					// For example "Female" is stored as "F", while "female" differs in case and is
					// stored as "M".
					if (object.Equals(e.Value, female))
					{
						e.Value = "F";
					}
					else
					{
						e.Value = "M";
					}

					e.ParsingApplied = true;
				}
			}
		}

		private void gcMultiRow1_CellEditedFormattedValueChanged(object sender, CellEditedFormattedValueChangedEventArgs e)
		{
			// Committing on every change writes the new choice through parsing at once, without
			// waiting for the cell to lose focus.
			this.gcMultiRow1.CommitEdit();
		}

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.gcMultiRow1 = new GrapeCity.Win.MultiRow.GcMultiRow();
            this.sampleDataSet = new SampleDataSet();
            this.UserTableAdapter = new Demo.SampleDataSetTableAdapters.UserTableAdapter();
            this.UserBindingSource = new System.Windows.Forms.BindingSource(this.components);
            this.panelMain.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.UserBindingSource)).BeginInit();
            this.SuspendLayout();
            // 
            // panelMain
            // 
            this.panelMain.Controls.Add(this.gcMultiRow1);
            // 
            // gcMultiRow1
            // 
            this.gcMultiRow1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.gcMultiRow1.Location = new System.Drawing.Point(0, 0);
            this.gcMultiRow1.Name = "gcMultiRow1";
            this.gcMultiRow1.Size = new System.Drawing.Size(588, 471);
            this.gcMultiRow1.TabIndex = 0;
            this.gcMultiRow1.Text = "gcMultiRow1";
            this.gcMultiRow1.CellEditedFormattedValueChanged += new System.EventHandler<GrapeCity.Win.MultiRow.CellEditedFormattedValueChangedEventArgs>(this.gcMultiRow1_CellEditedFormattedValueChanged);
            this.gcMultiRow1.CellFormatting += new System.EventHandler<GrapeCity.Win.MultiRow.CellFormattingEventArgs>(this.gcMultiRow1_CellFormatting);
            this.gcMultiRow1.CellParsing += new System.EventHandler<GrapeCity.Win.MultiRow.CellParsingEventArgs>(this.gcMultiRow1_CellParsing);
            // 
            // sampleDataSet
            // 
            this.sampleDataSet.DataSetName = "SampleDataSet";
            this.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
            // 
            // UserTableAdapter
            // 
            this.UserTableAdapter.ClearBeforeFill = true;
            // 
            // UserBindingSource
            // 
            this.UserBindingSource.DataMember = "User";
            this.UserBindingSource.DataSource = this.sampleDataSet;
            // 
            // CellFormatingAndParsingUserControl
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.Description = "Formats the displayed texts in CellFormatting event, and chages the stored values in CellParsing event.In the following demo, all the 'Gender' columns display differently with bound to the same data source.";
            this.Name = "CellFormatingAndParsingUserControl";
            this.Title = "Cell Formatting and Parsing";
            this.Load += new System.EventHandler(this.CellFormatingAndParsingUserControl_Load);
            this.panelMain.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.UserBindingSource)).EndInit();
            this.ResumeLayout(false);
        }
    }
}
