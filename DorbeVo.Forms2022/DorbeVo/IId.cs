namespace DorbeVo
{
	/// <summary>
	/// Every form record has a numeric key.
	/// </summary>
	public interface IId
	{
		long Id { get; set; }
	}
}

namespace FormInterfaces
{
	public interface IId : DorbeVo.IId
	{
	}
}
