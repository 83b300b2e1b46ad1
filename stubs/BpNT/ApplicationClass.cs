// büro+ stand-in: a plain replacement for the application object of the büro+ COM server, which
// is not to be had here. It takes the place of BpNT/ApplicationClass.cs in the
// Interop.BpNT.dll that stubs/BpNT builds, and serves only the members the programs call: login,
// customer data, the table descriptions "Mandant" and "BankKontoAuszuege", and their datasets.
// Its data is BpNT.Daten.xml beside the dll, read at login and written at every Post.
namespace BpNT
{
    using System;
    using System.Collections;
    using System.Collections.Generic;
    using System.Data;
    using System.Globalization;
    using System.IO;
    using System.Linq;
    using System.Runtime.InteropServices;
    using System.Runtime.Remoting.Messaging;
    using System.Runtime.Remoting.Proxies;

    /// <summary>
    /// Mono has no COM, but a managed class derived from a ComImport class is created through the
    /// registered callback and passes Marshal.ReleaseComObject, as the callers expect.
    /// </summary>
    [ComImport, Guid("3A0D7A52-4C61-4F0B-9E43-55E1F0C2B7A1")]
    public class ApplicationComObject
    {
    }

    public class ApplicationClass : ApplicationComObject, Application
    {
        static ApplicationClass()
        {
            ExtensibleClassFactory.RegisterObjectCreationCallback(aggregator => Marshal.GetIUnknownForObject(new object()));
        }

        internal Store Data;
        internal string Mandant;
        private bool hasUser;

        public virtual int RequestTimeOut { get; set; }
        public virtual int RequestRetryCount { get; set; }

        public virtual void Init(string Firma, string Zusatz, string Benutzer, string Kennwort)
        {
            Data = Store.Load();
            hasUser = !string.IsNullOrEmpty(Benutzer);
            if (!hasUser && Firma == "GetKundendaten") return;
            if (!Data.Tables["Benutzer"].Rows.Cast<DataRow>().Any(r => (string)r["Name"] == Benutzer && (string)r["Kennwort"] == Kennwort))
            {
                Data = null;
                throw new COMException("Anmeldung fehlgeschlagen: Benutzername oder Kennwort ist falsch.");
            }
        }

        public virtual void SelectMand(string Mandant)
        {
            if (Data == null || !hasUser) throw new COMException("Die Anwendung ist nicht initialisiert.");
            if (Data.Tables["Mandant"].Select("Nr = '" + Mandant.Replace("'", "''") + "'").Length == 0)
                throw new COMException("Der Mandant " + Mandant + " ist nicht vorhanden.");
            this.Mandant = Mandant;
        }

        public virtual void LogOff()
        {
            if (Data == null) throw new COMException("Die Anwendung ist nicht initialisiert.");
            Data = null;
            Mandant = null;
        }

        private DataRow Kundendaten
        {
            get
            {
                if (Data == null) throw new COMException("Die Anwendung ist nicht initialisiert.");
                return Data.Tables["Kundendaten"].Rows[0];
            }
        }

        public virtual string GetVersion() { return (string)Kundendaten["Version"]; }

        public virtual string GetVersionEx() { return (string)Kundendaten["VersionEx"]; }

        public virtual void GetKundendaten(out object Kundennummer, out object Firmenname, out object Postleitzahl)
        {
            Kundennummer = Kundendaten["Kundennummer"];
            Firmenname = Kundendaten["Firmenname"];
            Postleitzahl = Kundendaten["Postleitzahl"];
        }

        public virtual AutoDataSetInfos DataSetInfos
        {
            get
            {
                if (Mandant == null) throw new COMException("Kein Mandant ausgewählt.");
                return (AutoDataSetInfos)new DataSetInfosProxy(this).GetTransparentProxy();
            }
        }
    }

    /// <summary>The stand-in's data: a DataSet with a fixed schema, kept in BpNT.Daten.xml.</summary>
    internal class Store : DataSet
    {
        internal static readonly string FileName = Path.Combine(Path.GetDirectoryName(typeof(Store).Assembly.Location), "BpNT.Daten.xml");

        /// <summary>The key fields of each index, by table and index name.</summary>
        internal static readonly Dictionary<string, string[]> Indices = new Dictionary<string, string[]>(StringComparer.OrdinalIgnoreCase)
        {
            { "BankKontoAuszuege.Hash", new[] { "HBk", "Hash" } },
        };

        internal static Store Load()
        {
            var data = new Store { DataSetName = "BueroPlus" };
            data.Add("Kundendaten", "Kundennummer", "Firmenname", "Postleitzahl", "Version", "VersionEx");
            data.Add("Benutzer", "Name", "Kennwort");
            data.Add("Mandant", "Nr", "Bez");
            data.Add("BnkVb", "Mandant", "Nr:Int32", "BkKuBez");
            data.Add("BankKontoAuszuege", "Mandant", "HBk:Int32", "BchDat:DateTime", "TXT", "BET:Double", "BKtoNr", "AuftrNr", "Hash", "Status", "EmName");
            data.ReadXml(FileName, XmlReadMode.IgnoreSchema);
            return data;
        }

        private void Add(string table, params string[] columns)
        {
            var t = Tables.Add(table);
            foreach (var c in columns)
            {
                var part = c.Split(':');
                t.Columns.Add(part[0], part.Length > 1 ? Type.GetType("System." + part[1]) : typeof(string));
            }
        }

        internal void Save() { WriteXml(FileName); }
    }

    /// <summary>Serves the members of a collection or record interface by name.</summary>
    internal abstract class Proxy : RealProxy
    {
        protected Proxy(Type type) : base(type) { }

        protected abstract object Call(string name, object[] args);

        public override IMessage Invoke(IMessage msg)
        {
            var call = (IMethodCallMessage)msg;
            try
            {
                return new ReturnMessage(Call(call.MethodName, call.Args), null, 0, call.LogicalCallContext, call);
            }
            catch (Exception ex)
            {
                return new ReturnMessage(ex, call);
            }
        }

        protected static Exception Unknown(string name)
        {
            return new NotSupportedException("Der büro+ Stand-in kennt " + name + " nicht.");
        }
    }

    internal class DataSetInfosProxy : Proxy
    {
        private readonly ApplicationClass app;

        internal DataSetInfosProxy(ApplicationClass app) : base(typeof(AutoDataSetInfos)) { this.app = app; }

        protected override object Call(string name, object[] args)
        {
            switch (name)
            {
                case "get_Item":
                    var table = (string)args[0];
                    if (table != "Mandant" && table != "BankKontoAuszuege") throw new COMException("Die Tabelle " + table + " ist nicht vorhanden.");
                    return new DataSetInfo(app, table);
                case "GetEnumerator":
                    return new object[] { new DataSetInfo(app, "Mandant"), new DataSetInfo(app, "BankKontoAuszuege") }.GetEnumerator();
                default:
                    throw Unknown(name);
            }
        }
    }

    /// <summary>A table description; a COM object for Marshal.ReleaseComObject, like the real one.</summary>
    internal class DataSetInfo : AutoDataSetInfoClass
    {
        static DataSetInfo()
        {
            ExtensibleClassFactory.RegisterObjectCreationCallback(aggregator => Marshal.GetIUnknownForObject(new object()));
        }

        private readonly ApplicationClass app;
        private readonly string table;

        internal DataSetInfo(ApplicationClass app, string table) { this.app = app; this.table = table; }

        public override AutoDataSet CreateDataSet()
        {
            var rows = table == "Mandant" ? (Func<DataRow, bool>)(r => true) : r => (string)r["Mandant"] == app.Mandant;
            return new TableProxy(app, app.Data.Tables[table], rows).DataSet;
        }
    }

    /// <summary>A dataset: a cursor over the rows of one table that fit the filter.</summary>
    internal class TableProxy : Proxy
    {
        private readonly ApplicationClass app;
        internal readonly DataTable Table;
        private readonly Func<DataRow, bool> filter;
        private List<DataRow> rows;
        private int position;
        private string[] indexFields;   // key fields of the selected index
        internal DataRow Buffer;        // the record being appended, or the key being set
        private bool settingKey;

        internal TableProxy(ApplicationClass app, DataTable table, Func<DataRow, bool> filter) : base(typeof(AutoDataSet))
        {
            this.app = app;
            Table = table;
            this.filter = filter;
            Refresh();
        }

        internal AutoDataSet DataSet { get { return (AutoDataSet)GetTransparentProxy(); } }

        private void Refresh() { rows = Table.Rows.Cast<DataRow>().Where(filter).ToList(); }

        internal DataRow Current
        {
            get
            {
                if (Buffer != null) return Buffer;
                if (position >= rows.Count) throw new COMException("Kein aktueller Datensatz.");
                return rows[position];
            }
        }

        protected override object Call(string name, object[] args)
        {
            switch (name)
            {
                case "First": position = 0; return null;
                case "Next": if (position < rows.Count) position++; return null;
                case "get_Eof": return position >= rows.Count;
                case "get_Bof": return position == 0;
                case "get_RecordCount": return rows.Count;
                case "get_Fields": return new FieldsProxy(this).GetTransparentProxy();
                case "get_Indices": return new IndicesProxy(this).GetTransparentProxy();
                case "get_NestedDataSets": return new NestedDataSetsProxy(app, this).GetTransparentProxy();
                case "SetKey":
                    Buffer = Table.NewRow();
                    settingKey = true;
                    return null;
                case "GotoKey": return GotoKey();
                case "Append":
                    Buffer = Table.NewRow();
                    if (Table.Columns.Contains("Mandant")) Buffer["Mandant"] = app.Mandant;
                    settingKey = false;
                    return null;
                case "Post":
                    if (Buffer == null || settingKey) throw new COMException("Der Datensatz ist nicht im Bearbeitungsmodus.");
                    Table.Rows.Add(Buffer);
                    Buffer = null;
                    ((Store)Table.DataSet).Save();
                    Refresh();
                    position = rows.Count - 1;
                    return null;
                case "Cancel": Buffer = null; settingKey = false; return null;
                default: throw Unknown(name);
            }
        }

        internal void SelectIndex(string name)
        {
            if (!Store.Indices.TryGetValue(Table.TableName + "." + name, out indexFields)) throw new COMException("Der Index " + name + " ist nicht vorhanden.");
        }

        private bool GotoKey()
        {
            if (!settingKey || indexFields == null) throw new COMException("GotoKey ohne SetKey und Index.");
            var key = Buffer;
            Buffer = null;
            settingKey = false;
            var found = rows.FindIndex(r => indexFields.All(f => Equals(r[f], key[f])));
            if (found < 0) return false;
            position = found;
            return true;
        }
    }

    internal class FieldsProxy : Proxy
    {
        private readonly TableProxy data;

        internal FieldsProxy(TableProxy data) : base(typeof(AutoFields)) { this.data = data; }

        protected override object Call(string name, object[] args)
        {
            if (name != "get_Item") throw Unknown(name);
            var column = data.Table.Columns[(string)args[0]];
            if (column == null) throw new COMException("Das Feld " + args[0] + " ist nicht vorhanden.");
            return new FieldProxy(data, column).GetTransparentProxy();
        }
    }

    /// <summary>One field of the current record; setters need Append or SetKey first.</summary>
    internal class FieldProxy : Proxy
    {
        private readonly TableProxy data;
        private readonly DataColumn column;

        internal FieldProxy(TableProxy data, DataColumn column) : base(typeof(AutoField))
        {
            this.data = data;
            this.column = column;
        }

        protected override object Call(string name, object[] args)
        {
            if (name.StartsWith("set_"))
            {
                if (data.Buffer == null) throw new COMException("Der Datensatz ist nicht im Bearbeitungsmodus.");
                data.Buffer[column] = args[0] is string && (string)args[0] == "" && column.DataType != typeof(string) ? DBNull.Value : args[0];
                return null;
            }
            var value = data.Current[column];
            switch (name)
            {
                case "get_Value": case "get_AsVariant": return value is DBNull ? null : value;
                case "get_AsString": case "get_Text": return Convert.ToString(value, CultureInfo.CurrentCulture);
                case "get_AsDateTime": return value is DBNull ? DateTime.MinValue : Convert.ToDateTime(value);
                case "get_AsInteger": return value is DBNull ? 0 : Convert.ToInt32(value);
                case "get_AsFloat": return value is DBNull ? 0.0 : Convert.ToDouble(value);
                case "get_IsNull": return value is DBNull;
                case "get_Name": return column.ColumnName;
                default: throw Unknown(name);
            }
        }
    }

    internal class IndicesProxy : Proxy
    {
        private readonly TableProxy data;

        internal IndicesProxy(TableProxy data) : base(typeof(AutoIndices)) { this.data = data; }

        protected override object Call(string name, object[] args)
        {
            if (name != "get_Item") throw Unknown(name);
            return new IndexProxy(data, (string)args[0]).GetTransparentProxy();
        }
    }

    internal class IndexProxy : Proxy
    {
        private readonly TableProxy data;
        private readonly string index;

        internal IndexProxy(TableProxy data, string index) : base(typeof(AutoIndex))
        {
            this.data = data;
            this.index = index;
        }

        protected override object Call(string name, object[] args)
        {
            if (name != "Select") throw Unknown(name);
            data.SelectIndex(index);
            return null;
        }
    }

    /// <summary>The detail tables of the current record: the bank connections (BnkVb) of a Mandant.</summary>
    internal class NestedDataSetsProxy : Proxy
    {
        private readonly ApplicationClass app;
        private readonly TableProxy master;

        internal NestedDataSetsProxy(ApplicationClass app, TableProxy master) : base(typeof(AutoNestedDataSets))
        {
            this.app = app;
            this.master = master;
        }

        protected override object Call(string name, object[] args)
        {
            if (name != "get_Item") throw Unknown(name);
            if (master.Table.TableName != "Mandant" || (string)args[0] != "BnkVb") throw new COMException("Die Untertabelle " + args[0] + " ist nicht vorhanden.");
            var nr = (string)master.Current["Nr"];
            return new TableProxy(app, app.Data.Tables["BnkVb"], r => (string)r["Mandant"] == nr).DataSet;
        }
    }
}
