using System;
using System.Collections.Generic;

namespace DataModel
{
    /// <summary>
    /// How a table is shown and edited: its name and title, and for each field a title, whether it
    /// must have a value, an input mask, and labels (such as "id", "hidden", "SHA256").
    /// </summary>
    public class TableFormat
    {
        readonly Dictionary<string, string> titles = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        readonly Dictionary<string, HashSet<string>> labels = new Dictionary<string, HashSet<string>>(StringComparer.OrdinalIgnoreCase);
        readonly HashSet<string> notNull = new HashSet<string>(StringComparer.OrdinalIgnoreCase);

        public TableFormat(string name, string title)
        {
            Name = name;
            Title = title;
        }

        public string Name { get; }
        public string Title { get; }
        public Dictionary<string, string> FieldMasks { get; } = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);

        /// <summary>Describes a field; a null title keeps the field's own name as its title.</summary>
        public TableFormat AddField(string name, string title, bool isNotNull, string mask, params string[] fieldLabels)
        {
            if (title != null) titles[name] = title;
            if (isNotNull) notNull.Add(name);
            if (mask != null) FieldMasks[name] = mask;
            labels[name] = new HashSet<string>(fieldLabels, StringComparer.OrdinalIgnoreCase);
            return this;
        }

        public string FieldTitle(string field)
        {
            return titles.TryGetValue(field, out var title) ? title : null;
        }

        public bool IsNotNull(string field)
        {
            return notNull.Contains(field);
        }

        public bool ContainFieldLabel(string field, string label)
        {
            return labels.TryGetValue(field, out var set) && set.Contains(label);
        }
    }
}
