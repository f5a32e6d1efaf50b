// Stand-in for Telerik Reporting, which no registry here serves: the report model the reports build in their
// InitializeComponent (sections, text boxes, styles, parameters, filters, an ObjectDataSource) and the processing the
// viewer asks for: the data source's rows, the filters (all must hold) and the text boxes' expressions.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Text.RegularExpressions;

namespace Telerik.Reporting.Drawing
{
    public enum UnitType { Cm, Point }

    public struct Unit
    {
        public Unit(double value, UnitType type) { Value = value; Type = type; }
        public double Value { get; }
        public UnitType Type { get; }
        /// <summary>On a screen of 96 dots an inch.</summary>
        public int Pixels { get { return (int)Math.Round(Type == UnitType.Cm ? Value * 96 / 2.54 : Value * 96 / 72); } }
        public float Points { get { return (float)(Type == UnitType.Point ? Value : Value * 72 / 2.54); } }
    }

    public struct PointU
    {
        public PointU(Unit x, Unit y) { X = x; Y = y; }
        public Unit X { get; }
        public Unit Y { get; }
    }

    public struct SizeU
    {
        public SizeU(Unit width, Unit height) { Width = width; Height = height; }
        public Unit Width { get; }
        public Unit Height { get; }
    }

    public enum HorizontalAlign { Left, Center, Right }

    public enum VerticalAlign { Top, Middle, Bottom }

    public class Font
    {
        public string Name { get; set; }
        public Unit Size { get; set; }
    }

    /// <summary>An empty colour or font, and a default alignment, leave the style sheet's in force.</summary>
    public class Style
    {
        public Style() { Font = new Font(); Visible = true; }
        public Color BackgroundColor { get; set; }
        public Color Color { get; set; }
        public Font Font { get; }
        public HorizontalAlign TextAlign { get; set; }
        public VerticalAlign VerticalAlign { get; set; }
        public bool Visible { get; set; }
    }

    public interface ISelector { }

    /// <summary>Selects the items whose StyleName is this name.</summary>
    public class StyleSelector : ISelector
    {
        public StyleSelector(string styleName) { StyleName = styleName; }
        public string StyleName { get; }
    }

    public class StyleRule
    {
        public StyleRule() { Selectors = new List<ISelector>(); Style = new Style(); }
        public List<ISelector> Selectors { get; }
        public Style Style { get; }
    }
}

namespace Telerik.Reporting.Data
{
    public enum FilterOperator { Equal, NotEqual, Like, NotLike, LessThan, LessOrEqual, GreaterThan, GreaterOrEqual }

    /// <summary>A rule a row must meet: the expression's value compared with the literal, read as a value of the same type.</summary>
    public class Filter
    {
        public Filter(string expression, FilterOperator op, string value) { Expression = expression; Operator = op; Value = value; }
        public string Expression { get; set; }
        public FilterOperator Operator { get; set; }
        public string Value { get; set; }

        internal bool Holds(object verdi)
        {
            if (verdi == null) { return Operator == FilterOperator.NotEqual || Operator == FilterOperator.NotLike; }
            if ((Operator == FilterOperator.Like || Operator == FilterOperator.NotLike) && Value.Contains("%"))
            {
                bool passer = Regex.IsMatch(Convert.ToString(verdi, CultureInfo.CurrentCulture), "^" + string.Join(".*", Value.Split('%').Select(Regex.Escape)) + "$", RegexOptions.IgnoreCase);
                return passer == (Operator == FilterOperator.Like);
            }
            int sammenlign = Report.Sammenlign(verdi, Value);
            switch (Operator)
            {
                case FilterOperator.Equal: case FilterOperator.Like: return sammenlign == 0;
                case FilterOperator.NotEqual: case FilterOperator.NotLike: return sammenlign != 0;
                case FilterOperator.LessThan: return sammenlign < 0;
                case FilterOperator.LessOrEqual: return sammenlign <= 0;
                case FilterOperator.GreaterThan: return sammenlign > 0;
                default: return sammenlign >= 0;
            }
        }
    }
}

namespace Telerik.Reporting
{
    using Telerik.Reporting.Drawing;

    /// <summary>The older name of the same rule; reports of both generations fill one filter list.</summary>
    public class Filter : Data.Filter
    {
        public Filter(string expression, Data.FilterOperator op, string value) : base(expression, op, value) { }
    }

    public class ReportItemBase
    {
        public ReportItemBase() { Items = new List<ReportItemBase>(); Style = new Style(); }
        public string Name { get; set; }
        public List<ReportItemBase> Items { get; }
        public Style Style { get; }
        public string StyleName { get; set; }
        public PointU Location { get; set; }
        public SizeU Size { get; set; }
    }

    public class TextBox : ReportItemBase
    {
        public bool CanGrow { get; set; }
        /// <summary>Text, or an expression after "=".</summary>
        public string Value { get; set; }
        /// <summary>A String.Format pattern for the value, such as "{0:d}".</summary>
        public string Format { get; set; }
    }

    public class ReportSectionBase : ReportItemBase
    {
        public Unit Height { get; set; }
    }

    public class PageHeaderSection : ReportSectionBase { }
    public class PageFooterSection : ReportSectionBase { }
    public class ReportHeaderSection : ReportSectionBase { }
    public class ReportFooterSection : ReportSectionBase { }
    public class DetailSection : ReportSectionBase { }
    public class GroupFooterSection : ReportSectionBase { }

    public class GroupHeaderSection : ReportSectionBase
    {
        public bool PrintOnEveryPage { get; set; }
    }

    /// <summary>A group with no grouping: its header and footer enclose all the rows.</summary>
    public class Group
    {
        public string Name { get; set; }
        public GroupHeaderSection GroupHeader { get; set; }
        public GroupFooterSection GroupFooter { get; set; }
    }

    public enum ReportParameterType { String, Integer, DateTime }

    public class ReportParameter
    {
        public string Name { get; set; }
        public ReportParameterType Type { get; set; }
        /// <summary>A value, a literal of Type, or an expression after "=".</summary>
        public object Value { get; set; }
    }

    public class ReportParameterCollection : List<ReportParameter>
    {
        public ReportParameter this[string name] { get { return this.First(p => string.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase)); } }
    }

    public class ObjectDataSourceParameter
    {
        public ObjectDataSourceParameter(string name, Type type, string value) { Name = name; Type = type; Value = value; }
        public string Name { get; }
        public Type Type { get; }
        public string Value { get; }
    }

    /// <summary>Rows from a public method (DataMember) of a class (DataSource, a Type) made with its parameterless constructor.</summary>
    public class ObjectDataSource
    {
        public ObjectDataSource() { Parameters = new List<ObjectDataSourceParameter>(); }
        public string DataMember { get; set; }
        public object DataSource { get; set; }
        public string Name { get; set; }
        public List<ObjectDataSourceParameter> Parameters { get; }
    }

    public class MarginsU
    {
        public Unit Top { get; set; }
        public Unit Bottom { get; set; }
        public Unit Left { get; set; }
        public Unit Right { get; set; }
    }

    public class PageSettings
    {
        public PageSettings() { Margins = new MarginsU(); }
        public bool Landscape { get; set; }
        public MarginsU Margins { get; }
        public System.Drawing.Printing.PaperKind PaperKind { get; set; }
    }

    public class ReportBook
    {
        public ReportBook() { Reports = new List<Report>(); }
        public List<Report> Reports { get; }
    }

    public class Report : ReportItemBase, ISupportInitialize
    {
        public Report()
        {
            Filters = new List<Data.Filter>();
            Groups = new List<Group>();
            PageSettings = new PageSettings();
            ReportParameters = new ReportParameterCollection();
            StyleSheet = new List<StyleRule>();
        }

        public object DataSource { get; set; }
        public List<Data.Filter> Filters { get; }
        public List<Group> Groups { get; }
        public PageSettings PageSettings { get; }
        public ReportParameterCollection ReportParameters { get; }
        public List<StyleRule> StyleSheet { get; }
        public Unit Width { get; set; }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        /// <summary>The rows of the data source that meet every filter.</summary>
        public IList<object> HentRader()
        {
            var rader = new List<object>();
            if (DataSource == null) { return rader; }
            object data = DataSource;
            var kilde = DataSource as ObjectDataSource;
            if (kilde != null)
            {
                Type type = kilde.DataSource as Type ?? kilde.DataSource.GetType();
                var navn = kilde.Parameters.Select(p => p.Name.ToLowerInvariant()).OrderBy(n => n).ToList();
                MethodInfo metode = type.GetMethods(BindingFlags.Public | BindingFlags.Instance | BindingFlags.Static).FirstOrDefault(m => m.Name == kilde.DataMember
                    && m.GetParameters().Select(p => p.Name.ToLowerInvariant()).OrderBy(n => n).SequenceEqual(navn));
                if (metode == null) { throw new MissingMethodException(type.FullName, kilde.DataMember); }
                object[] args = metode.GetParameters().Select(p =>
                {
                    ObjectDataSourceParameter parameter = kilde.Parameters.First(k => string.Equals(k.Name, p.Name, StringComparison.OrdinalIgnoreCase));
                    return Konverter(Konverter(Evaluer(parameter.Value, null), parameter.Type), p.ParameterType);
                }).ToArray();
                data = metode.Invoke(metode.IsStatic ? null : Activator.CreateInstance(type), args);
            }
            if (data is IListSource) { data = ((IListSource)data).GetList(); }
            foreach (object rad in (IEnumerable)data)
            {
                if (Filters.All(f => f.Holds(Evaluer(f.Expression.StartsWith("=") ? f.Expression : "=" + f.Expression, rad)))) { rader.Add(rad); }
            }
            return rader;
        }

        /// <summary>The text a text box shows for a row (none outside the detail).</summary>
        public string Tekst(TextBox boks, object rad)
        {
            object verdi = Evaluer(boks.Value, rad);
            if (!string.IsNullOrEmpty(boks.Format)) { return string.Format(CultureInfo.CurrentCulture, boks.Format, verdi); }
            return Convert.ToString(verdi, CultureInfo.CurrentCulture);
        }

        /// <summary>A parameter's value: a value as given, an expression evaluated, or a literal read as its Type.</summary>
        public object Parameterverdi(string navn)
        {
            ReportParameter parameter = ReportParameters[navn];
            var tekst = parameter.Value as string;
            if (tekst == null) { return parameter.Value; }
            if (tekst.StartsWith("=")) { return Evaluer(tekst, null); }
            switch (parameter.Type)
            {
                case ReportParameterType.Integer: return int.Parse(tekst, CultureInfo.InvariantCulture);
                case ReportParameterType.DateTime: return DateTime.Parse(tekst, CultureInfo.InvariantCulture);
                default: return tekst;
            }
        }

        private static readonly Regex Kall = new Regex(@"^(?<type>[\w.]+)\.(?<metode>\w+)\((?<args>.*)\)$");

        /// <summary>Text, or after "=": Fields.X, Parameters.X.Value, Now(), PageNumber or a call of a shared method.</summary>
        public object Evaluer(string uttrykk, object rad)
        {
            if (uttrykk == null) { return null; }
            if (!uttrykk.StartsWith("=")) { return uttrykk; }
            string u = uttrykk.Substring(1).Trim();
            if (u.StartsWith("Fields.", StringComparison.OrdinalIgnoreCase)) { return Felt(rad, u.Substring(7)); }
            if (u.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase) && u.EndsWith(".Value", StringComparison.OrdinalIgnoreCase))
            {
                return Parameterverdi(u.Substring(11, u.Length - 17));
            }
            if (string.Equals(u, "Now()", StringComparison.OrdinalIgnoreCase)) { return DateTime.Now; }
            if (string.Equals(u, "PageNumber", StringComparison.OrdinalIgnoreCase)) { return 1; }
            Match kall = Kall.Match(u);
            if (!kall.Success) { throw new InvalidOperationException("The expression '" + uttrykk + "' is not valid."); }
            Type type = AppDomain.CurrentDomain.GetAssemblies().Select(a => a.GetType(kall.Groups["type"].Value)).FirstOrDefault(t => t != null);
            if (type == null) { throw new TypeLoadException("The type '" + kall.Groups["type"].Value + "' is not found."); }
            object[] verdier = kall.Groups["args"].Value.Split(new[] { ',' }, StringSplitOptions.RemoveEmptyEntries).Select(a => Evaluer("=" + a.Trim(), rad)).ToArray();
            MethodInfo metode = type.GetMethods(BindingFlags.Public | BindingFlags.Static).First(m => m.Name == kall.Groups["metode"].Value && m.GetParameters().Length == verdier.Length);
            return metode.Invoke(null, metode.GetParameters().Select((p, i) => Konverter(verdier[i], p.ParameterType)).ToArray());
        }

        private static object Felt(object rad, string navn)
        {
            if (rad == null) { return null; }
            object verdi = rad is DataRow ? ((DataRow)rad)[navn] : rad is DataRowView ? ((DataRowView)rad)[navn] : rad.GetType().GetProperty(navn).GetValue(rad, null);
            return verdi is DBNull ? null : verdi;
        }

        private static object Konverter(object verdi, Type type)
        {
            Type grunntype = Nullable.GetUnderlyingType(type) ?? type;
            if (verdi == null || grunntype.IsInstanceOfType(verdi)) { return verdi; }
            return Convert.ChangeType(verdi, grunntype, CultureInfo.InvariantCulture);
        }

        /// <summary>A value compared with a literal read as the value's own type; as text when it can't be.</summary>
        internal static int Sammenlign(object verdi, string literal)
        {
            try
            {
                return ((IComparable)verdi).CompareTo(Convert.ChangeType(literal, verdi.GetType(), CultureInfo.InvariantCulture));
            }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is ArgumentException)
            {
                return string.Compare(Convert.ToString(verdi, CultureInfo.InvariantCulture), literal, StringComparison.OrdinalIgnoreCase);
            }
        }
    }
}
