namespace UysFiltreLib
{
    public class Variables
    {
        public Variables()
        {

        }
        /// <summary>
        /// Empty until the caller sets the membership database's connection string before opening a form.
        /// </summary>
        public static string ConnectionString = string.Empty;

        /// <summary>
        /// -1 means no association selected; valid ids are expected to differ from it.
        /// </summary>
        public static int DernekId = -1;
    }
}
