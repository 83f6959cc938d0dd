// Stand-in for DevExpress XPO: a runtime class over a table or view, and a collection source that reads its rows with the fixed criteria.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.SqlClient;
using System.Linq;
using DevExpress.Data.Filtering;
using DevExpress.Xpo.DB;
using DevExpress.Xpo.Metadata;

namespace DevExpress.Xpo.DB
{
    public enum AutoCreateOption { None, SchemaOnly, DatabaseAndSchema, SchemaAlreadyExists }
}

namespace DevExpress.Xpo.Metadata
{
    public class XPMemberInfo
    {
        internal XPMemberInfo(string name) { Name = name; }
        public string Name { get; }
    }

    public class XPClassInfo
    {
        internal readonly List<XPMemberInfo> Members = new List<XPMemberInfo>();
        internal XPClassInfo(string tableName) { TableName = tableName; }
        public string TableName { get; }
        /// <summary>
        /// Type and attributes are ignored and only the name is kept, so each member becomes a bare
        /// column in the SELECT. DevExpress builds a typed member from them.
        /// </summary>
        public XPMemberInfo CreateMember(string name, Type type, params Attribute[] attributes)
        {
            var m = new XPMemberInfo(name);
            Members.Add(m);
            return m;
        }
    }

    public class XPDataObjectClassInfo : XPClassInfo
    {
        public XPDataObjectClassInfo(XPClassInfo baseInfo, string className) : base(className) { }
    }

    public class ReflectionDictionary
    {
        public XPClassInfo GetClassInfo(Type type) => new XPClassInfo(type.Name);
    }
}

namespace DevExpress.Xpo
{
    [AttributeUsage(AttributeTargets.Class | AttributeTargets.Property | AttributeTargets.Field)]
    public class NonPersistentAttribute : Attribute { }

    [AttributeUsage(AttributeTargets.Class)]
    public class OptimisticLockingAttribute : Attribute { public OptimisticLockingAttribute(bool enabled) { } }

    [AttributeUsage(AttributeTargets.Property | AttributeTargets.Field)]
    public class KeyAttribute : Attribute { }

    public interface IDataLayer { string ConnectionString { get; } }

    class SqlDataLayer : IDataLayer { public string ConnectionString { get; set; } }

    public static class XpoDefault
    {
        public static IDataLayer DataLayer { get; set; }
        public static IDataLayer GetDataLayer(string connectionString, ReflectionDictionary dictionary, AutoCreateOption option) => new SqlDataLayer { ConnectionString = connectionString };
    }

    public class UnitOfWork : IDisposable
    {
        public UnitOfWork() { DataLayer = XpoDefault.DataLayer; }
        public IDataLayer DataLayer { get; }
        public void Connect() { }
        public void Dispose() { }
    }

    public class XPBaseObject
    {
        public XPBaseObject(UnitOfWork session, XPClassInfo classInfo) { }
    }

    // Reads the class's columns from its table, narrowed by FixedFilterCriteria, when a grid asks for the list.
    public class XPServerCollectionSource : IListSource
    {
        readonly UnitOfWork session;
        readonly XPClassInfo info;

        public XPServerCollectionSource(UnitOfWork session, XPClassInfo classInfo, CriteriaOperator criteria)
        {
            this.session = session; info = classInfo; FixedFilterCriteria = criteria;
        }

        public bool AllowEdit { get; set; }
        public CriteriaOperator FixedFilterCriteria { get; set; }
        public string DisplayableProperties => string.Join(";", new[] { "This" }.Concat(info.Members.Select(m => m.Name)));
        public bool ContainsListCollection => false;

        /// <summary>
        /// Reads all matching rows at once into a DataTable and returns its view. DevExpress's
        /// server-mode source instead fetches rows in portions as the grid needs them.
        /// </summary>
        public IList GetList()
        {
            var table = new DataTable(info.TableName);
            using (var con = new SqlConnection(session.DataLayer?.ConnectionString))
            using (var cmd = con.CreateCommand())
            {
                string where = FixedFilterCriteria?.ToSql(cmd) ?? "";
                cmd.CommandText = "SELECT " + string.Join(", ", info.Members.Select(m => "[" + m.Name + "]")) + " FROM " + info.TableName + (where.Length > 0 ? " WHERE " + where : "");
                new SqlDataAdapter(cmd).Fill(table);
            }
            table.DefaultView.AllowEdit = AllowEdit;
            return table.DefaultView;
        }
    }
}
