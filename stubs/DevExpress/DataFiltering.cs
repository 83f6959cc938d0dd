// Stand-in for DevExpress Data and Data.Filtering: the criteria objects, their text form and their SQL form with parameters.
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;

namespace DevExpress.Data
{
    public enum SummaryItemType { Sum, Min, Max, Count, Average, Custom, None }
    public enum ColumnSortOrder { None, Ascending, Descending }
    public enum UnboundColumnType { Bound, Integer, Decimal, DateTime, String, Boolean, Object }
}

namespace DevExpress.Data.XtraSerializer
{
    internal static class Placeholder { }
}

namespace DevExpress.Data.Filtering
{
    public enum GroupOperatorType { And, Or }
    public enum BinaryOperatorType { Equal, NotEqual, Greater, Less, LessOrEqual, GreaterOrEqual, Like }

    public abstract class CriteriaOperator
    {
        // Writes the condition as SQL, adding its values as parameters of cmd; "" when it has none.
        internal abstract string ToSql(IDbCommand cmd);

        internal static string Param(IDbCommand cmd, object value)
        {
            var p = cmd.CreateParameter();
            p.ParameterName = "@p" + cmd.Parameters.Count;
            p.Value = value ?? DBNull.Value;
            cmd.Parameters.Add(p);
            return p.ParameterName;
        }

        internal static string Text(object v) => v is string s ? "'" + s.Replace("'", "''") + "'" : v is DateTime d ? "#" + d.ToString("yyyy-MM-dd HH:mm:ss") + "#" : v == null ? "?" : Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture);
    }

    public class OperandValue : CriteriaOperator
    {
        public OperandValue(object value) { Value = value; }
        public object Value { get; set; }
        public override string ToString() => Text(Value);
        internal override string ToSql(IDbCommand cmd) => Param(cmd, Value);
    }

    public class BinaryOperator : CriteriaOperator
    {
        static readonly string[] ops = { "=", "<>", ">", "<", "<=", ">=", "Like" };
        public BinaryOperator(string propertyName, object value, BinaryOperatorType type) { PropertyName = propertyName; Value = value; OperatorType = type; }
        public string PropertyName { get; }
        public object Value { get; }
        public BinaryOperatorType OperatorType { get; }
        public override string ToString() => "[" + PropertyName + "] " + ops[(int)OperatorType] + " " + Text(Value);
        internal override string ToSql(IDbCommand cmd) => "[" + PropertyName + "] " + (OperatorType == BinaryOperatorType.Like ? "LIKE" : ops[(int)OperatorType]) + " " + Param(cmd, Value);
    }

    public class InOperator : CriteriaOperator
    {
        public InOperator(string propertyName) { PropertyName = propertyName; }
        public string PropertyName { get; }
        public List<CriteriaOperator> Operands { get; } = new List<CriteriaOperator>();
        public override string ToString() => "[" + PropertyName + "] In (" + string.Join(", ", Operands) + ")";
        internal override string ToSql(IDbCommand cmd) => Operands.Count == 0 ? "1=0" : "[" + PropertyName + "] IN (" + string.Join(", ", Operands.Select(o => o.ToSql(cmd))) + ")";
    }

    public class GroupOperator : CriteriaOperator
    {
        public GroupOperator() { }
        public GroupOperator(GroupOperatorType type) { OperatorType = type; }
        public GroupOperatorType OperatorType { get; set; }
        public List<CriteriaOperator> Operands { get; } = new List<CriteriaOperator>();

        string Join(IEnumerable<string> parts, bool sql = false) => string.Join(OperatorType == GroupOperatorType.And ? (sql ? " AND " : " And ") : (sql ? " OR " : " Or "), parts);
        IEnumerable<CriteriaOperator> Used => Operands.Where(o => o != null && !(o is GroupOperator g && !g.Used.Any()));

        public override string ToString() => Join(Used.Select(o => o is GroupOperator ? "(" + o + ")" : o.ToString()));

        internal override string ToSql(IDbCommand cmd)
        {
            var parts = Used.Select(o => o.ToSql(cmd)).Where(s => s.Length > 0).Select(s => "(" + s + ")").ToList();
            return Join(parts, true);
        }
    }
}
