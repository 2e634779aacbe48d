/*
 * Main takes no action and ignores its arguments.
 */
namespace CheckSettings
{
    class Program
    {
        static void Main(string[] args)
        {
            
        }
    }
}
