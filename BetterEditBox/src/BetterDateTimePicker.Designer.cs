using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Globalization;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace BetterEditBox
{
	public class BetterDateTimePicker : System.Windows.Forms.UserControl
	{
		public delegate void ValueChangedEventHandler(object sender, EventArgs e);
		
		public BetterDateTimePicker()
		{
			Load += BetterDateTimePicker_Load;
			strValue = DBNull.Value;
			boptional = false;
			bAllowNull = true;
			ValidInput = true;
			InitializeComponent();
		}
		
		//UserControl overrides dispose to clean up the component list.
		[DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}
		
        private System.ComponentModel.IContainer components;
		internal virtual BetterEditBox txtDate
		{
			[DebuggerNonUserCode()]
			get
			{
				return _txtDate;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_txtDate != null)
				{
					_txtDate.Leave -= txtDate_Leave;
				}
				_txtDate = value;
				if (_txtDate != null)
				{
					_txtDate.Leave += txtDate_Leave;
				}
			}
		}
		private BetterEditBox _txtDate;
		internal virtual System.Windows.Forms.DateTimePicker dtpDate
		{
			[DebuggerNonUserCode()]
			get
			{
				return _dtpDate;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			set
			{
				if (_dtpDate != null)
				{
					_dtpDate.ValueChanged -= dtpDate_ValueChanged;
					_dtpDate.TextChanged -= dtpDate_TextChanged;
				}
				_dtpDate = value;
				if (_dtpDate != null)
				{
					_dtpDate.ValueChanged += dtpDate_ValueChanged;
					_dtpDate.TextChanged += dtpDate_TextChanged;
				}
			}
		}
		private System.Windows.Forms.DateTimePicker _dtpDate;
		private object strValue;
		private short innerDateFormat;
		private bool boptional;
		private bool bAllowNull;
		private bool ValidInput;
		private event ValueChangedEventHandler ValueChangedEvent;
		public event ValueChangedEventHandler ValueChanged
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			add
			{
				ValueChangedEvent = (ValueChangedEventHandler) Delegate.Combine(ValueChangedEvent, value);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			[DebuggerNonUserCode()]
			remove
			{
				ValueChangedEvent = (ValueChangedEventHandler) Delegate.Remove(ValueChangedEvent, value);
			}
		}
		// NOTE: The following procedure is required by the Windows Form Designer
		// It can be modified using the Windows Form Designer.
		// Do not modify it using the code editor.
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.txtDate = new BetterEditBox();
			this.dtpDate = new System.Windows.Forms.DateTimePicker();
			this.SuspendLayout();
			this.txtDate.ForeColor = System.Drawing.SystemColors.WindowText;
			this.txtDate.Location = new System.Drawing.Point(1, 2);
			this.txtDate.Name = "txtDate";
			this.txtDate.TabIndex = 0;
			this.dtpDate.Location = new System.Drawing.Point(96, 2);
			this.dtpDate.Name = "dtpDate";
			this.dtpDate.Size = new System.Drawing.Size(20, 20);
			this.dtpDate.TabIndex = 1;
			this.dtpDate.TabStop = false;
			this.dtpDate.Value = new System.DateTime(2006, 3, 4, 0, 0, 0, 0);
			this.Controls.Add(this.dtpDate);
			this.Controls.Add(this.txtDate);
			base.Name = "BetterDateTimePicker";
			base.Size = new System.Drawing.Size(120, 24);
			this.ResumeLayout(false);
		}
		public bool isValid
		{
			get
			{
				return ValidInput;
			}
		}
		public bool AllowNull
		{
			get
			{
				return bAllowNull;
			}
			set
			{
				bAllowNull = value;
				txtDate.Text = Conversions.ToString(Interaction.IIf(bAllowNull, "", getDTPFormatedValue(DateTime.Today.ToString(dtpDate.CustomFormat, CultureInfo.InvariantCulture))));
				if (bAllowNull)
					Value = DBNull.Value;
			}
		}
		public bool Checked
		{
			get
			{
				return boptional;
			}
			set
			{
				boptional = value;
			}
		}
		public enum DateFormatTypes
		{
			DMY,
			MDY,
			YMD
		}
		public DateFormatTypes DateFormat
		{
			get
			{
				return(DateFormatTypes) innerDateFormat;
			}
			set
			{
				innerDateFormat = (short) value;
				switch (value)
				{
					case DateFormatTypes.DMY:
						txtDate.Mask = "##s##s####";
						dtpDate.CustomFormat = "dd/MM/yyyy";
						break;
					case DateFormatTypes.MDY:
						txtDate.Mask = "##s##s####";
						dtpDate.CustomFormat = "MM/dd/yyyy";
						break;
					case DateFormatTypes.YMD:
						txtDate.Mask = "####s##s##";
						dtpDate.CustomFormat = "yyyy/MM/dd";
						break;
				}
			}
		}
		public short Day
		{
			get
			{
				return Conversions.ToShort(Interaction.IIf(Information.IsDBNull(strValue), 0, dtpDate.Value.Day));
			}
		}
		public short Month
		{
			get
			{
				return Conversions.ToShort(Interaction.IIf(Information.IsDBNull(strValue), 0, dtpDate.Value.Month));
			}
		}
		public short Year
		{
			get
			{
				return Conversions.ToShort(Interaction.IIf(Information.IsDBNull(strValue), 0, dtpDate.Value.Year));
			}
		}
		public object Value
		{
			get
			{
				object ReturnValue = default(object);
				object objectValue = RuntimeHelpers.GetObjectValue(strValue);
				if (Information.IsDBNull(objectValue))
				{
					ReturnValue = DBNull.Value;
				}
				else
				{
					switch (innerDateFormat)
					{
						case 0:
							ReturnValue = Strings.Format(objectValue, "dd/MM/yyyy");
							break;
						case 1:
							ReturnValue = Strings.Format(objectValue, "MM/dd/yyyy");
							break;
						case 2:
							ReturnValue = Strings.Format(objectValue, "yyyy/MM/dd");
							break;
					}
				}
				return ReturnValue;
			}
			set
			{
				try
				{
					strValue = RuntimeHelpers.GetObjectValue(value);
					dtpDate.Value = Conversions.ToDate(strValue);
					txtDate.Text = getDTPFormatedValue(dtpDate.Value.ToString(dtpDate.CustomFormat, CultureInfo.InvariantCulture));
				}
				catch (Exception ex)
				{
					ProjectData.SetProjectError(ex);
					strValue = DBNull.Value;
					ProjectData.ClearProjectError();
				}
			}
		}
		public object SQLValue
		{
			get
			{
				if (Information.IsDBNull(strValue))
				{
					return DBNull.Value;
				}
				else
				{
					return Strings.Format(strValue, "yyyy/MM/dd");
				}
			}
		}
		protected override void OnResize(EventArgs e)
		{
			txtDate.Width = this.Width - 22;
			dtpDate.Left = txtDate.Width;
			if (this.Height > 25)
				this.Height = 25;
		}
		private string getDTPFormatedValue(string val)
		{
			string retVal = null;
			if (Strings.Len(val.ToString()) == 10)
			{
				retVal = val.ToString();
			}
			else if (Strings.Len(val.ToString()) < 9)
			{
				retVal = val.ToString().Insert(0, "0").Insert(3, "0");
			}
			else if (Strings.Len(val.ToString()) < 10)
			{
				if (Strings.Len(val.ToString().Split('/')[0]) == 1)
					retVal = val.ToString().Insert(0, "0");
                else if (Strings.Len(val.ToString().Split('/')[1]) == 1)
					retVal = val.ToString().Insert(3, "0");
			}
			return retVal;
		}
		private void BetterDateTimePicker_Load(object sender, EventArgs e)
		{
			switch (innerDateFormat)
			{
				case 0:
					txtDate.Mask = "##s##s####";
					dtpDate.CustomFormat = "dd/MM/yyyy";
					break;
				case 1:
					txtDate.Mask = "##s##s####";
					dtpDate.CustomFormat = "MM/dd/yyyy";
					break;
				case 2:
					txtDate.Mask = "####s##s##";
					dtpDate.CustomFormat = "yyyy/MM/dd";
					break;
			}
			dtpDate.Format = DateTimePickerFormat.Custom;
			dtpDate.DropDownAlign = LeftRightAlignment.Right;
			if (!bAllowNull)
			{
				dtpDate.Value = System.DateTime.Today.Date;
				txtDate.Text = getDTPFormatedValue(dtpDate.Value.ToString(dtpDate.CustomFormat, CultureInfo.InvariantCulture));
			}
		}
		private void txtDate_Leave(System.Object eventSender, System.EventArgs eventArgs)
		{
			try
			{
				if (Operators.CompareString(txtDate.Text, "  /  /", false) != 0 & !Checked)
				{
					dtpDate.Value = DateTime.ParseExact(txtDate.Text, dtpDate.CustomFormat, CultureInfo.InvariantCulture);
					strValue = dtpDate.Value;
				}
				else if (Operators.CompareString(txtDate.Text, "  /  /", false) == 0 & bAllowNull)
				{
					strValue = DBNull.Value;
				}
				txtDate.ForeColor = System.Drawing.Color.Black;
				ValidInput = true;
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				txtDate.ForeColor = System.Drawing.Color.Red;
				ValidInput = false;
				ProjectData.ClearProjectError();
			}
		}
		private void dtpDate_TextChanged(object sender, EventArgs e)
		{
			try
			{
				txtDate.Text = getDTPFormatedValue(dtpDate.Value.ToString(dtpDate.CustomFormat, CultureInfo.InvariantCulture));
				strValue = dtpDate.Value;
				txtDate.ForeColor = System.Drawing.Color.Black;
				ValidInput = true;
			}
			catch (Exception ex)
			{
				ProjectData.SetProjectError(ex);
				Exception err = ex;
				Interaction.MsgBox(err.Message, MsgBoxStyle.Exclamation, this.Text);
				ProjectData.ClearProjectError();
			}
		}
		private void dtpDate_ValueChanged(object sender, EventArgs e)
		{
			// Mono raises no TextChanged when the value changes, so the box is filled here too.
			dtpDate_TextChanged(sender, e);
			if (ValueChangedEvent != null)
			{
				ValueChangedEvent(RuntimeHelpers.GetObjectValue(sender), e);
			}
		}
		public void clear()
		{
			if (bAllowNull)
			{
				txtDate.Text = "";
				Value = DBNull.Value;
				ValidInput = true;
			}
			else
			{
				Value = System.DateTime.Today;
				ValidInput = true;
			}
			txtDate.ForeColor = System.Drawing.Color.Black;
		}
	}
}
