// Stand-in for System.Data.SqlServerCe.SqlCeParameter and SqlCeParameterCollection (SQL Server
// Compact). The parameters are copied onto Mono.Data.Sqlite parameters when a command runs.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Globalization;

namespace System.Data.SqlServerCe
{
    public sealed class SqlCeParameter : DbParameter, ICloneable
    {
        private string _name = "";
        private string _sourceColumn = "";
        private SqlDbType _sqlDbType = SqlDbType.NVarChar;
        private bool _typeSet;
        private object _value;

        public SqlCeParameter() { }

        public SqlCeParameter(string parameterName, object value)
        {
            ParameterName = parameterName;
            Value = value;
        }

        public SqlCeParameter(string parameterName, SqlDbType dbType)
        {
            ParameterName = parameterName;
            SqlDbType = dbType;
        }

        public SqlCeParameter(string parameterName, SqlDbType dbType, int size)
            : this(parameterName, dbType)
        {
            Size = size;
        }

        /// <summary>The form that Visual Studio's TableAdapter generator writes.</summary>
        public SqlCeParameter(string parameterName, SqlDbType dbType, int size, ParameterDirection direction,
                              bool isNullable, byte precision, byte scale, string sourceColumn,
                              DataRowVersion sourceVersion, object value)
            : this(parameterName, dbType, size)
        {
            Direction = direction;
            IsNullable = isNullable;
            Precision = precision;
            Scale = scale;
            SourceColumn = sourceColumn;
            SourceVersion = sourceVersion;
            Value = value;
        }

        public SqlDbType SqlDbType
        {
            get { return _typeSet ? _sqlDbType : InferSqlDbType(_value); }
            set { _sqlDbType = value; _typeSet = true; }
        }

        public override DbType DbType
        {
            get { return ToDbType(SqlDbType); }
            set { SqlDbType = FromDbType(value); }
        }

        public override void ResetDbType()
        {
            _typeSet = false;
        }

        public override ParameterDirection Direction { get; set; } = ParameterDirection.Input;
        public override bool IsNullable { get; set; }
        public override byte Precision { get; set; }
        public override byte Scale { get; set; }
        public override int Size { get; set; }

        public override string ParameterName
        {
            get { return _name; }
            set { _name = value ?? ""; }
        }

        public override string SourceColumn
        {
            get { return _sourceColumn; }
            set { _sourceColumn = value ?? ""; }
        }

        public override bool SourceColumnNullMapping { get; set; }
        public override DataRowVersion SourceVersion { get; set; } = DataRowVersion.Current;

        public override object Value
        {
            get { return _value; }
            set { _value = value; }
        }

        public object Clone()
        {
            var copy = (SqlCeParameter)MemberwiseClone();
            return copy;
        }

        public override string ToString()
        {
            return _name;
        }

        /// <summary>The value as SQLite should get it: Nothing becomes DBNull, and a value of
        /// another type is converted to the parameter's declared type.</summary>
        internal object ValueForSqlite()
        {
            object v = _value;
            if (v == null || v is DBNull) return DBNull.Value;
            if (!_typeSet) return v;
            Type target = ClrType(_sqlDbType);
            if (target == null || target.IsInstanceOfType(v)) return v;
            if (target == typeof(byte[]) || target == typeof(Guid))
                return v;
            if (v is string && ((string)v).Length == 0 && target != typeof(string))
                return DBNull.Value;
            if (target == typeof(bool) && v is string)
                return bool.Parse((string)v);
            return Convert.ChangeType(v, target, CultureInfo.CurrentCulture);
        }

        internal string NameForSqlite()
        {
            if (_name.Length > 0 && (_name[0] == '@' || _name[0] == ':' || _name[0] == '$')) return _name;
            return "@" + _name;
        }

        private static Type ClrType(SqlDbType t)
        {
            switch (t)
            {
                case SqlDbType.NVarChar: case SqlDbType.NChar: case SqlDbType.NText:
                case SqlDbType.VarChar: case SqlDbType.Char: case SqlDbType.Text:
                    return typeof(string);
                case SqlDbType.Int: return typeof(int);
                case SqlDbType.SmallInt: return typeof(short);
                case SqlDbType.TinyInt: return typeof(byte);
                case SqlDbType.BigInt: return typeof(long);
                case SqlDbType.Bit: return typeof(bool);
                case SqlDbType.DateTime: case SqlDbType.SmallDateTime: case SqlDbType.Date: case SqlDbType.DateTime2:
                    return typeof(DateTime);
                case SqlDbType.Money: case SqlDbType.SmallMoney: case SqlDbType.Decimal:
                    return typeof(decimal);
                case SqlDbType.Float: return typeof(double);
                case SqlDbType.Real: return typeof(float);
                case SqlDbType.Image: case SqlDbType.VarBinary: case SqlDbType.Binary: case SqlDbType.Timestamp:
                    return typeof(byte[]);
                case SqlDbType.UniqueIdentifier: return typeof(Guid);
                default: return null;
            }
        }

        internal static DbType ToDbType(SqlDbType t)
        {
            switch (t)
            {
                case SqlDbType.Int: return DbType.Int32;
                case SqlDbType.SmallInt: return DbType.Int16;
                case SqlDbType.TinyInt: return DbType.Byte;
                case SqlDbType.BigInt: return DbType.Int64;
                case SqlDbType.Bit: return DbType.Boolean;
                case SqlDbType.DateTime: case SqlDbType.SmallDateTime: case SqlDbType.Date: case SqlDbType.DateTime2:
                    return DbType.DateTime;
                case SqlDbType.Money: case SqlDbType.SmallMoney: return DbType.Currency;
                case SqlDbType.Decimal: return DbType.Decimal;
                case SqlDbType.Float: return DbType.Double;
                case SqlDbType.Real: return DbType.Single;
                case SqlDbType.Image: case SqlDbType.VarBinary: case SqlDbType.Binary: case SqlDbType.Timestamp:
                    return DbType.Binary;
                case SqlDbType.UniqueIdentifier: return DbType.Guid;
                default: return DbType.String;
            }
        }

        private static SqlDbType FromDbType(DbType t)
        {
            switch (t)
            {
                case DbType.Int32: case DbType.UInt16: return SqlDbType.Int;
                case DbType.Int16: case DbType.SByte: return SqlDbType.SmallInt;
                case DbType.Byte: return SqlDbType.TinyInt;
                case DbType.Int64: case DbType.UInt32: case DbType.UInt64: return SqlDbType.BigInt;
                case DbType.Boolean: return SqlDbType.Bit;
                case DbType.Date: case DbType.DateTime: case DbType.DateTime2: case DbType.Time:
                    return SqlDbType.DateTime;
                case DbType.Currency: return SqlDbType.Money;
                case DbType.Decimal: case DbType.VarNumeric: return SqlDbType.Decimal;
                case DbType.Double: return SqlDbType.Float;
                case DbType.Single: return SqlDbType.Real;
                case DbType.Binary: return SqlDbType.VarBinary;
                case DbType.Guid: return SqlDbType.UniqueIdentifier;
                case DbType.AnsiStringFixedLength: case DbType.StringFixedLength: return SqlDbType.NChar;
                default: return SqlDbType.NVarChar;
            }
        }

        private static SqlDbType InferSqlDbType(object v)
        {
            if (v == null || v is DBNull) return SqlDbType.NVarChar;
            switch (Type.GetTypeCode(v.GetType()))
            {
                case TypeCode.Boolean: return SqlDbType.Bit;
                case TypeCode.Byte: return SqlDbType.TinyInt;
                case TypeCode.Int16: case TypeCode.SByte: return SqlDbType.SmallInt;
                case TypeCode.Int32: case TypeCode.UInt16: return SqlDbType.Int;
                case TypeCode.Int64: case TypeCode.UInt32: case TypeCode.UInt64: return SqlDbType.BigInt;
                case TypeCode.Single: return SqlDbType.Real;
                case TypeCode.Double: return SqlDbType.Float;
                case TypeCode.Decimal: return SqlDbType.Decimal;
                case TypeCode.DateTime: return SqlDbType.DateTime;
            }
            if (v is byte[]) return SqlDbType.VarBinary;
            if (v is Guid) return SqlDbType.UniqueIdentifier;
            return SqlDbType.NVarChar;
        }
    }

    public sealed class SqlCeParameterCollection : DbParameterCollection
    {
        private readonly List<SqlCeParameter> _items = new List<SqlCeParameter>();

        internal SqlCeParameterCollection() { }

        public new SqlCeParameter this[int index]
        {
            get { return _items[index]; }
            set { _items[index] = value; }
        }

        public new SqlCeParameter this[string parameterName]
        {
            get { return _items[CheckedIndex(parameterName)]; }
            set { _items[CheckedIndex(parameterName)] = value; }
        }

        public SqlCeParameter Add(SqlCeParameter value)
        {
            if (value == null) throw new ArgumentNullException("value");
            _items.Add(value);
            return value;
        }

        public SqlCeParameter Add(string parameterName, SqlDbType type)
        {
            return Add(new SqlCeParameter(parameterName, type));
        }

        public SqlCeParameter AddWithValue(string parameterName, object value)
        {
            return Add(new SqlCeParameter(parameterName, value));
        }

        public override int Add(object value)
        {
            Add(Cast(value));
            return _items.Count - 1;
        }

        public override void AddRange(Array values)
        {
            foreach (object v in values) Add(v);
        }

        public override void Clear() { _items.Clear(); }
        public override bool Contains(object value) { return _items.Contains(value as SqlCeParameter); }
        public override bool Contains(string value) { return IndexOf(value) >= 0; }
        public override void CopyTo(Array array, int index) { ((ICollection)_items).CopyTo(array, index); }
        public override int Count { get { return _items.Count; } }
        public override IEnumerator GetEnumerator() { return _items.GetEnumerator(); }
        public override int IndexOf(object value) { return _items.IndexOf(value as SqlCeParameter); }

        public override int IndexOf(string parameterName)
        {
            string wanted = Bare(parameterName);
            for (int i = 0; i < _items.Count; i++)
                if (string.Equals(Bare(_items[i].ParameterName), wanted, StringComparison.OrdinalIgnoreCase))
                    return i;
            return -1;
        }

        public override void Insert(int index, object value) { _items.Insert(index, Cast(value)); }
        public override void Remove(object value) { _items.Remove(Cast(value)); }
        public override void RemoveAt(int index) { _items.RemoveAt(index); }
        public override void RemoveAt(string parameterName) { _items.RemoveAt(CheckedIndex(parameterName)); }
        public override object SyncRoot { get { return ((ICollection)_items).SyncRoot; } }
        public override bool IsFixedSize { get { return false; } }
        public override bool IsReadOnly { get { return false; } }
        public override bool IsSynchronized { get { return false; } }

        protected override DbParameter GetParameter(int index) { return _items[index]; }
        protected override DbParameter GetParameter(string parameterName) { return _items[CheckedIndex(parameterName)]; }
        protected override void SetParameter(int index, DbParameter value) { _items[index] = Cast(value); }
        protected override void SetParameter(string parameterName, DbParameter value) { _items[CheckedIndex(parameterName)] = Cast(value); }

        private int CheckedIndex(string parameterName)
        {
            int i = IndexOf(parameterName);
            if (i < 0) throw new IndexOutOfRangeException("No parameter named '" + parameterName + "'.");
            return i;
        }

        private static string Bare(string name)
        {
            name = name ?? "";
            return name.TrimStart('@', ':', '$');
        }

        private static SqlCeParameter Cast(object value)
        {
            var p = value as SqlCeParameter;
            if (p == null)
                throw new InvalidCastException("SqlCeParameterCollection only takes SqlCeParameter objects.");
            return p;
        }
    }
}
