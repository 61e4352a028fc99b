namespace FireFormData.Forms2022
{
	/// <summary>
	/// Stores 1099-R records; _1099_R names it through DataOperationClass. No code of the print
	/// library calls it.
	/// </summary>
	public class _1099_R_DatabaseOperations
	{
	}
}
