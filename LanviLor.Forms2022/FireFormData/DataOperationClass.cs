using System;

namespace FireFormData
{
	/// <summary>
	/// Names the class that stores a form's records.
	/// </summary>
	[AttributeUsage(AttributeTargets.Class)]
	public class DataOperationClassAttribute : Attribute
	{
		public DataOperationClassAttribute(Type operationClass) { OperationClass = operationClass; }
		public Type OperationClass { get; }
	}
}
