using System.Drawing;

namespace DorbeVo
{
	/// <summary>
	/// How a print class lays out and outputs its forms. Each print class compares FormKind with
	/// the one kind that makes it repeat one record across all slots of a page, and PrintType with
	/// the one type that leaves the PDF fields live (preview).
	/// </summary>
	public class PrintParameters
	{
		public enum FormKindEnum
		{
			Combine, Combined, CopiesByForms, Copy2, Copy_A64, Corrected, Federal, Individual, Multiple,
			MultipleOnePrint, NormalForm, Original, RECEPIENT, Recipient, RecipientCopy, SameRecipientPerPage,
			Stapled, Vendor
		}

		public enum PrintTypeEnum
		{
			Background, Batched, Browser, CUT, Client, Combined, Editable, FILL, FillBackground, Full, Normal,
			Overlay, Print, RGB, Recipient, Single, SinglePreview, Stripes, Test, Typed, VariableText
		}

		public FormKindEnum FormKind { get; set; }
		public PrintTypeEnum PrintType { get; set; }
		/// <summary>
		/// Marks every page as a draft.
		/// </summary>
		public bool IsDraft { get; set; }
		/// <summary>
		/// Shift of the printed page on pre-printed paper, in hundredths of an inch.
		/// </summary>
		public PointF PrePrintedOffset { get; set; }
		/// <summary>
		/// Change of the printed page's width and height on pre-printed paper, in hundredths of an inch.
		/// </summary>
		public SizeF PrePrintedSizeOffset { get; set; }
	}
}
