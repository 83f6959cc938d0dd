namespace UysFiltreLib
{
    public class Variables
    {
        public Variables()
        {

        }
        public static string ConnectionString = "Data Source=(local);Initial Catalog=UyeKayitDB;pooling=true;Persist Security Info=True;User ID=sa;Password=<password>";

        /// <summary>
        /// -1 means no association selected; valid ids are expected to differ from it.
        /// </summary>
        public static int DernekId = -1;
    }
}
