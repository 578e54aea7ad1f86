/*
 * Builds a window holding a BetterDateTimePicker, a label that reports its Value, and a Clear
 * button. The label is refreshed when the picker loses focus and when its value changes. The Clear
 * button empties both the picker and the label.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using BetterEditBox;

// Shows a BetterDateTimePicker in a window, with its Value beneath it.
static class Program
{
	[STAThread]
	static void Main()
	{
		var form = new Form { Text = "BetterDateTimePicker", ClientSize = new Size(260, 80) };
		var picker = new BetterDateTimePicker { Location = new Point(10, 10), Width = 140 };
		var value = new Label { Location = new Point(10, 45), AutoSize = true };
		// Only this Leave handler appends " (invalid)" when isValid is false; the ValueChanged
		// handler below writes the value alone.
		picker.Leave += (s, e) => value.Text = "Value: " + picker.Value + (picker.isValid ? "" : " (invalid)");
		picker.ValueChanged += (s, e) => value.Text = "Value: " + picker.Value;
		form.Controls.Add(picker);
		form.Controls.Add(value);
		form.Controls.Add(new Button { Text = "Clear", Location = new Point(160, 10), Width = 80 });
		// Controls[2] is the button only because it was added third, after the picker and the
		// label; reordering the Add calls would attach this handler to another control.
		form.Controls[2].Click += (s, e) => { picker.clear(); value.Text = ""; };
		Application.Run(form);
	}
}
