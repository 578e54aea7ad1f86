using System.Windows.Forms;

namespace BetterEditBox
{
	// The text box of BetterDateTimePicker: a masked box whose mask writes 's' for the date separator.
	public class BetterEditBox : MaskedTextBox
	{
		public BetterEditBox()
		{
			PromptChar = ' ';
		}

		// '#' is a digit and 's' the date separator '/'.
		public new string Mask
		{
			get { return base.Mask; }
			set { base.Mask = value.Replace('s', '/'); }
		}
	}
}
