// Stand-in for the DevExpress suite: criteria whose text a DataView RowFilter accepts.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;

namespace DevExpress.Data.Filtering
{
    /// <summary>
    /// Only Equal and Like exist here, whereas the library's enum also has inequality, comparison
    /// and arithmetic operators.
    /// </summary>
    public enum BinaryOperatorType { Equal, Like }
    public enum GroupOperatorType { And, Or }

    public abstract class CriteriaOperator { }

    public class BinaryOperator : CriteriaOperator
    {
        readonly string property; readonly object value; readonly BinaryOperatorType type;
        public BinaryOperator(string propertyName, object value, BinaryOperatorType type) { property = propertyName; this.value = value; this.type = type; }
        public override string ToString() => "[" + property + "] " + (type == BinaryOperatorType.Like ? "Like " : "= ")
            + (value is string || value is char ? "'" + value.ToString().Replace("'", "''") + "'" : Convert.ToString(value, CultureInfo.InvariantCulture));
    }

    public class GroupOperator : CriteriaOperator
    {
        readonly GroupOperatorType type; readonly List<CriteriaOperator> operands;
        public GroupOperator(GroupOperatorType type, IEnumerable<CriteriaOperator> operands) { this.type = type; this.operands = operands.ToList(); }
        public override string ToString() => "(" + string.Join(" " + type + " ", operands) + ")";
    }
}
