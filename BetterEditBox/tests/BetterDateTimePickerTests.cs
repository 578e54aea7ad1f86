/*
 * These xUnit tests host a BetterDateTimePicker in a shown form and reach its inner BetterEditBox
 * and DateTimePicker children. They set text or a drop-down date, then raise Leave on the box
 * through reflection. They check Value, SQLValue, isValid, the text colour and the mask. Each test
 * builds its own form and picker, so no state carries between tests.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

namespace BetterEditBox.Tests
{
	public class BetterDateTimePickerTests
	{
		/// <summary>
		/// Single() throws unless the picker holds exactly one child of each type.
		/// </summary>
		static BetterDateTimePicker NewPicker(out BetterEditBox box, out DateTimePicker drop)
		{
			var form = new Form();
			var picker = new BetterDateTimePicker();
			form.Controls.Add(picker);
			form.Show();
			box = picker.Controls.OfType<BetterEditBox>().Single();
			drop = picker.Controls.OfType<DateTimePicker>().Single();
			return picker;
		}

		static void Leave(Control c)
		{
			// OnLeave is protected on Control, so it is invoked by reflection; this raises the
			// box's Leave handlers without moving focus.
			typeof(Control).GetMethod("OnLeave", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(c, new object[] { EventArgs.Empty });
		}

		[Fact]
		public void TypingADateAndLeavingSetsValue()
		{
			var picker = NewPicker(out var box, out _);
			box.Text = "04/03/2006";
			Leave(box);
			Assert.Equal("04/03/2006", picker.Value);
			Assert.True(picker.isValid);
			Assert.Equal(Color.Black, box.ForeColor);
		}

		[Fact]
		public void TypingADateFollowsTheChosenFormatNotTheMachineCulture()
		{
			var culture = System.Threading.Thread.CurrentThread.CurrentCulture;
			// Under en-US, month-first parsing would reject "13/03/2006" because there is no month
			// 13. Passing shows that the picker's day-first format decides. The finally block
			// restores the culture for the other tests.
			System.Threading.Thread.CurrentThread.CurrentCulture = new System.Globalization.CultureInfo("en-US");
			try
			{
				var picker = NewPicker(out var box, out _);
				box.Text = "13/03/2006";
				Leave(box);
				Assert.True(picker.isValid);
				Assert.Equal("13/03/2006", box.Text);
				Assert.Equal(13, picker.Day);
			}
			finally
			{
				System.Threading.Thread.CurrentThread.CurrentCulture = culture;
			}
		}

		[Fact]
		public void PickingFromTheDropDownFillsTheBox()
		{
			var picker = NewPicker(out var box, out var drop);
			// 2 January 2020 shows as "02/01/2020", day first.
			drop.Value = new DateTime(2020, 1, 2);
			Assert.Equal("02/01/2020", box.Text);
			Assert.Equal("02/01/2020", picker.Value);
		}

		[Fact]
		public void ADateThatDoesNotParseTurnsRedAndInvalid()
		{
			var picker = NewPicker(out var box, out _);
			// February has no 31st, so this text cannot become a date.
			box.Text = "31/02/2006";
			Leave(box);
			Assert.Equal(Color.Red, box.ForeColor);
			Assert.False(picker.isValid);
		}

		[Fact]
		public void TheDateItAlreadyHoldsTypedAfterAnInvalidOneIsValidAgain()
		{
			var picker = NewPicker(out var box, out _);
			box.Text = "04/03/2006";
			Leave(box);
			box.Text = "31/02/2006";
			Leave(box);
			// This re-enters the date already held before the invalid one. It checks that the red
			// colour and the invalid flag clear even though the value does not change.
			box.Text = "04/03/2006";
			Leave(box);
			Assert.Equal(Color.Black, box.ForeColor);
			Assert.True(picker.isValid);
		}

		[Fact]
		public void ClearEmptiesTheBoxAndLeavingItEmptyKeepsItUnset()
		{
			var picker = NewPicker(out var box, out _);
			box.Text = "04/03/2006";
			Leave(box);
			picker.clear();
			// After clear, the box shows only the separators, with the space prompt in place of
			// the digits.
			Assert.Equal("  /  /", box.Text);
			Leave(box);
			Assert.Equal(DBNull.Value, picker.Value);
			Assert.True(picker.isValid);
			Assert.Equal(Color.Black, box.ForeColor);
		}

		[Fact]
		public void ErasingTheDateAndLeavingUnsetsTheValue()
		{
			var picker = NewPicker(out var box, out _);
			box.Text = "04/03/2006";
			Leave(box);
			box.Text = "";
			Leave(box);
			Assert.Equal(DBNull.Value, picker.Value);
			Assert.Equal(DBNull.Value, picker.SQLValue);
			Assert.True(picker.isValid);
		}

		[Fact]
		public void TheMaskWritesSAsTheDateSeparator()
		{
			var picker = NewPicker(out var box, out _);
			// With the YMD format the mask reads back with '/' separators, because
			// BetterEditBox.Mask turns each 's' into '/' when set.
			picker.DateFormat = BetterDateTimePicker.DateFormatTypes.YMD;
			Assert.Equal("####/##/##", box.Mask);
			box.Text = "2006/03/04";
			Assert.Equal("2006/03/04", box.Text);
		}
	}
}
