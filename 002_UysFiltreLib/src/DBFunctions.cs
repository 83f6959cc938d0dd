/*
 * Builds DevExpress XPO data sources and plain SQL query results from the database named by
 * Variables.ConnectionString. XpoVeriYukle reads a table's column schema with a one-row query and
 * turns it into a runtime XPO class over LiteDataObject. It then returns a server-mode collection
 * source, optionally filtered by a group such as the one XpoDernekInKriterOp builds. Each call
 * replaces the process-wide XpoDefault.DataLayer.
 */
using System;
using System.Data.SqlClient;
using System.Data;
using System.Collections;
using DevExpress.Xpo;
using DevExpress.Xpo.DB;
using DevExpress.Xpo.Metadata;
using DevExpress.Data.Filtering;


namespace UysFiltreLib
{
    public class DBFunctions
    {
        #region Filtre

        /// <summary>
        /// Base type for the runtime classes built in XpoVeriYukle. The constructor tries to
        /// connect its session and ignores any exception from that.
        /// </summary>
        [NonPersistent, OptimisticLocking(false)]
        public class LiteDataObject : XPBaseObject
        {
            public LiteDataObject(UnitOfWork session, XPClassInfo ci) : base(session, ci) {
                try 
                { session.Connect(); }
                catch { }
            }
        }

        /// <summary>
        /// Returns null if any step throws, from the query to the creation of the source.
        /// </summary>
        public static XPServerCollectionSource XpoVeriYukle(string TableAd, string TableAlan, string AnahtarId, GroupOperator KriterOP = null)
        {
            try
            {
                DataTable Tbl = new DataTable();
                using (SqlConnection VeriCon = new SqlConnection(Variables.ConnectionString))
                {
                    VeriCon.Open();
                    // Only the schema is needed here. TOP 1 limits the read to at most one row,
                    // and KeyInfo asks for key column details along with the column types.
                    using (SqlCommand Cmd = new SqlCommand("select top 1 " + TableAlan + " from " + TableAd, VeriCon))
                    using (SqlDataReader VeriReader = Cmd.ExecuteReader(CommandBehavior.KeyInfo))
                    {
                        Tbl.Load(VeriReader);
                        VeriCon.Close();
                    }
                }

                ReflectionDictionary dict = new ReflectionDictionary();
                XPClassInfo classInfo =
                    new XPDataObjectClassInfo(
                        dict.GetClassInfo(typeof(LiteDataObject)),
                        TableAd);
                // With TableAlan "FirmaID, FirmaAd" and AnahtarId "FirmaID", FirmaID gets
                // KeyAttribute and FirmaAd becomes a plain member. The name match is
                // case-sensitive.
                foreach (DataColumn Clm in Tbl.Columns)
                {
                    if (Clm.ColumnName == AnahtarId)
                        classInfo.CreateMember(Clm.ColumnName, Clm.DataType, new KeyAttribute());
                    else
                        classInfo.CreateMember(Clm.ColumnName, Clm.DataType);
                }

                // Set before the UnitOfWork below is created, because a UnitOfWork built without
                // arguments takes the current XpoDefault.DataLayer.
                XpoDefault.DataLayer = XpoDefault.GetDataLayer(Variables.ConnectionString, dict, AutoCreateOption.None);
                XPServerCollectionSource colls = new XPServerCollectionSource(new UnitOfWork(), classInfo, KriterOP);

                return colls;
            }
            catch { return null; }
        }
        
        /// <summary>
        /// Takes the text between the first "[" and the first "]" of each operand, so
        /// "[FirmaAd] = 'X'" gives "FirmaAd", also inside a nested group or after "Not ". New names
        /// are added to the passed list, which is also returned. AlanDegisti is only ever set to
        /// true here.
        /// </summary>
        public static ArrayList GetGridColumnVisibleTrue(ArrayList GridColumnVisibleTrue,DevExpress.Data.Filtering.GroupOperator KriterOp, ref bool AlanDegisti)
        {
            // Only the direct operands are scanned. A nested group counts as one operand through
            // its ToString text.
            for (int i = 0; i < KriterOp.Operands.Count; i++)
            {
                int kapanisIndex = KriterOp.Operands[i].ToString().IndexOf("]");
                if (kapanisIndex != -1)
                {
                    string alanAd = KriterOp.Operands[i].ToString();
                    if (alanAd != string.Empty)
                    {
                        // For "[FirmaAd] = 'X'", ']' is at 8 and '[' at 0, so the start is 1 and
                        // the length is 7. With no '[', IndexOf gives -1 and the start becomes 0.
                        int acilisIndex = alanAd.IndexOf("[") + 1;
                        alanAd = alanAd.Substring(acilisIndex, kapanisIndex - acilisIndex);
                        if (!string.IsNullOrEmpty(alanAd) && !GridColumnVisibleTrue.Contains(alanAd))
                        {
                            GridColumnVisibleTrue.Add(alanAd);
                            AlanDegisti = true;
                        }
                    }
                }
            }
            return GridColumnVisibleTrue;
        }

        /// <summary>
        /// With Variables.DernekId at -1, the group is returned with no operands. Otherwise it
        /// holds one DernekID In operator with that single value.
        /// </summary>
        public static DevExpress.Data.Filtering.GroupOperator XpoDernekInKriterOp()
        {
            DevExpress.Data.Filtering.GroupOperator eslestir = new DevExpress.Data.Filtering.GroupOperator();

            if (Variables.DernekId != -1)
            {
                DevExpress.Data.Filtering.InOperator inDernekId = new DevExpress.Data.Filtering.InOperator("DernekID");//Başlangıçta kriterleri almış oluyoruz
                inDernekId.Operands.Add(new DevExpress.Data.Filtering.OperandValue(Variables.DernekId));//Operatörlere value ekliyoruz

                eslestir.Operands.Add(inDernekId);
            }

            return eslestir;
        }
        #endregion

        #region Ortak Fonksiyonlar

        /// <summary>
        /// The adapter opens and closes its own connection from the connection string. A query with
        /// no rows gives an empty table.
        /// </summary>
        public static DataTable GetDataTable(string sqlQuery)
        {
            DataTable dt = new DataTable();
            using (SqlDataAdapter da = new SqlDataAdapter(sqlQuery, Variables.ConnectionString))
            { da.Fill(dt); }
            return dt;
        }
       

        #endregion
    }
}
