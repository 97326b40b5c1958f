/*
 * Shows the Customers table in a one-line-per-record grid whose template is built in code. On Load
 * the grid is bound to CustomersBindingSource, which the designer code points at the Customers
 * table, then gets its template from CreateTemplate, and only then is the table filled.
 * CreateTemplate lays out eight data cells, hands clones of them to Template.CreateGridTemplate,
 * then retitles and resizes the generated column header cells.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Layout
{
	public class StandardGridUserControl : DemoBaseUserControl
	{
		private System.ComponentModel.IContainer components;
		private GcMultiRow gcMultiRow1;
		private SampleDataSet sampleDataSet;
		private SampleDataSetTableAdapters.CustomersTableAdapter CustomersTableAdapter;
		private BindingSource CustomersBindingSource;

		public StandardGridUserControl()
		{
			this.InitializeComponent();
		}

		private void StandardGridUserControl_Load(object sender, EventArgs e)
		{
			this.gcMultiRow1.DataSource = this.CustomersBindingSource;
			// Each cell's DataField picks its column of the bound Customers table.
			this.gcMultiRow1.Template = this.CreateTemplate();

			this.gcMultiRow1.AllowUserToAddRows = false;

			// Filling last loads rows into a grid that already has its binding and template;
			// ClearBeforeFill replaces any earlier rows.
			this.CustomersTableAdapter.Fill(this.sampleDataSet.Customers);
		}

		private Template CreateTemplate()
		{
			// The ColumnHeader flag gives the generated template the header section that the code
			// below indexes into.
			AutoGenerateGridTemplateStyles autoGenerateGridTemplateStyles = AutoGenerateGridTemplateStyles.ColumnHeader | AutoGenerateGridTemplateStyles.RowHeader | AutoGenerateGridTemplateStyles.ZebraStripe;

			// List order is the left-to-right column order, and the header code below assumes
			// header cells 0 to 7 follow it; widths sum to 80+80+80+100+120+120+100+100 = 780.
			List<Cell> cells = new List<Cell>();
			TextBoxCell textBoxCell1 = new TextBoxCell
			{
				Size = new Size(80, 21),
				DataField = "FirstName"
			};

			TextBoxCell textBoxCell2 = new TextBoxCell
			{
				Size = new Size(80, 21),
				DataField = "FamilyName"
			};

			ComboBoxCell comboBoxCell1 = new ComboBoxCell
			{
				Size = new Size(80, 21),
				ShowDropDownButton = CellButtonVisibility.ShowForCurrentRow,
				DataField = "Gender"
			};
			comboBoxCell1.Items.AddRange(new object[] { "F", "M" });

			TextBoxCell textBoxCell3 = new TextBoxCell
			{
				Size = new Size(100, 21),
				DataField = "ZipCode"
			};

			TextBoxCell textBoxCell4 = new TextBoxCell
			{
				Size = new Size(120, 21),
				DataField = "Address1"
			};

			TextBoxCell textBoxCell5 = new TextBoxCell
			{
				Size = new Size(120, 21),
				DataField = "Address2"
			};

			TextBoxCell textBoxCell6 = new TextBoxCell
			{
				Size = new Size(100, 21),
				DataField = "PhoneNo"
			};

			DateTimePickerCell dateTimePickerCell1 = new DateTimePickerCell
			{
				Size = new Size(100, 21),
				ShowDropDownButton = CellButtonVisibility.ShowForCurrentRow,
				DataField = "RegistrationDate"
			};

			cells.Add(textBoxCell1);
			cells.Add(textBoxCell2);
			cells.Add(comboBoxCell1);
			cells.Add(textBoxCell3);
			cells.Add(textBoxCell4);
			cells.Add(textBoxCell5);
			cells.Add(textBoxCell6);
			cells.Add(dateTimePickerCell1);

			// The cells are passed as clones, so the instances in the list are not the ones placed
			// in the template.
			Template template = Template.CreateGridTemplate(CreateIEnumerableCells(cells), 1000, autoGenerateGridTemplateStyles, 50);
			template.ColumnHeadersDefaultHeaderCellStyle.Font = new Font("Microsoft Sans Serif", 9F);

			// 行ヘッダ・列ヘッダのフォントを変更する
			template.RowsDefaultHeaderCellStyle.Font = new Font("Microsoft Sans Serif", 9F);

			//列ヘッダには、フィールド名が入る
			ColumnHeaderSection columnHeaderSection = template.ColumnHeaders[0];
			columnHeaderSection.Height = 25;
			// Each caption and width repeats the DataField and width of the data cell at the same
			// index, so changing a data cell's width means changing the matching header width too.
			// If a cell is not a HeaderCell, the as cast gives null and setting Style throws.
			columnHeaderSection.Cells[0].Value = "FirstName";
			(columnHeaderSection.Cells[0] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[0].Size = new Size(80, 25);
			columnHeaderSection.Cells[1].Value = "FamilyName";
			(columnHeaderSection.Cells[1] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[1].Size = new Size(80, 25);
			columnHeaderSection.Cells[2].Value = "Gender";
			(columnHeaderSection.Cells[2] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[2].Size = new Size(80, 25);
			columnHeaderSection.Cells[3].Value = "ZipCode";
			(columnHeaderSection.Cells[3] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[3].Size = new Size(100, 25);
			columnHeaderSection.Cells[4].Value = "Address1";
			(columnHeaderSection.Cells[4] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[4].Size = new Size(120, 25);
			columnHeaderSection.Cells[5].Value = "Address2";
			(columnHeaderSection.Cells[5] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[5].Size = new Size(120, 25);
			columnHeaderSection.Cells[6].Value = "PhoneNo";
			(columnHeaderSection.Cells[6] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[6].Size = new Size(100, 25);
			columnHeaderSection.Cells[7].Value = "RegistrationDate";
			(columnHeaderSection.Cells[7] as HeaderCell).Style.TextAlign = MultiRowContentAlignment.MiddleCenter;
			columnHeaderSection.Cells[7].Size = new Size(100, 25);
			// Cells[8] is one beyond the eight data columns and gets width 50, the same as the
			// last argument to CreateGridTemplate.
			columnHeaderSection.Cells[8].Size = new Size(50, 25);

			return template;
		}

		/// <summary>
		/// Builds a new list holding a Clone of each cell in the same order; an empty input gives
		/// an empty list.
		/// </summary>
		private IEnumerable<Cell> CreateIEnumerableCells(IEnumerable<Cell> cells)
		{
			List<Cell> clonedCells = new List<Cell>();
			foreach (Cell cell in cells)
			{
				clonedCells.Add(cell.Clone() as Cell);
			}
			return clonedCells;
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && (this.components != null))
			{
				this.components.Dispose();
			}
			base.Dispose(disposing);
		}

		#region コンポーネント デザイナで生成されたコード

		// メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
		// Windows フォーム デザイナを使用して変更できます。  
		// コード エディタを使って変更しないでください。
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			this.gcMultiRow1 = new GcMultiRow();
			this.sampleDataSet = new SampleDataSet();
			this.CustomersTableAdapter = new SampleDataSetTableAdapters.CustomersTableAdapter();
			this.CustomersBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.panelMain.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.CustomersBindingSource)).BeginInit();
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
			this.gcMultiRow1.Size = new System.Drawing.Size(666, 403);
			this.gcMultiRow1.TabIndex = 0;
			this.gcMultiRow1.Text = "gcMultiRow1";
			// 
			// sampleDataSet
			// 
			this.sampleDataSet.DataSetName = "SampleDataSet";
			this.sampleDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// CustomersTableAdapter
			// 
			this.CustomersTableAdapter.ClearBeforeFill = true;
			// 
			// CustomersBindingSource
			// 
			this.CustomersBindingSource.DataMember = "Customers";
			this.CustomersBindingSource.DataSource = this.sampleDataSet;
			// 
			// StandardGridUserControl
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.Description = "Users can easily create a standard matrix template by the method of Template.Crea" +
    "teGridTemplate.";
			this.Name = "StandardGridUserControl";
			this.Title = "Standard Grid";
			this.Load += new System.EventHandler(this.StandardGridUserControl_Load);
			this.panelMain.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)(this.sampleDataSet)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.CustomersBindingSource)).EndInit();
			this.ResumeLayout(false);

		}

		#endregion
	}
}
