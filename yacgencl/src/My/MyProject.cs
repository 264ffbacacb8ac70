/*
 * Creates one shared application object and one computer object, and every read of the two
 * properties returns those same instances.
 */
namespace My
{
    internal static class MyProject
    {
        private static readonly MyApplication application = new MyApplication();
        private static readonly MyComputer computer = new MyComputer();

        internal static MyApplication Application
        {
            get { return application; }
        }

        internal static MyComputer Computer
        {
            get { return computer; }
        }
    }
}
