/*
 * Declares an internal class whose only member is an empty constructor.
 */
namespace CheckMain.Bussinesse
{
	class CLSReport
	{
		public CLSReport()
		{
		}
	}
}
