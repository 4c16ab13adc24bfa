/*
 * Static helpers for a WinForms/DevExpress data layer: map DataTable rows onto objects by
 * reflection, format dates as text for SQL, test database values for null or empty, and save grid
 * layouts as XML under the startup folder. DataBind, DataTableToList and ConvertDataTable/GetItem
 * each match public property names to column names. The first two convert with Convert.ChangeType
 * and swallow failures. GetItem copies raw values and filters them through IsDBNullOrEmptyString.
 * SaveLayoutToXml and RestoreLayoutFromXml build the same path from a form name, so a saved layout
 * is found again under that name.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Reflection;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using IO = System.IO;
using System.Runtime.CompilerServices;

namespace Spark.Core
{
    public sealed class Helper
    {
        private static readonly IDictionary<Type, ICollection<PropertyInfo>> _Properties = new Dictionary<Type, ICollection<PropertyInfo>>();
        private Helper()
        {
        }

        /// <summary>
        /// Maps the whole table onto one T. Every row writes into the same instance, so each
        /// property ends up with the value from the last row. An empty table gives a fresh T with
        /// default values. A failure outside the per-property block, such as a null table, returns
        /// null.
        /// </summary>
        public static T DataBind<T>(DataTable table) where T : class, new()
        {
            try
            {
                // Obj_res only supplies the runtime type used to look up each property; values are
                // written into Obj_return.
                T Obj_res = new T();
                Type obj_Type = Obj_res.GetType();
                T Obj_return = new T();
                var ObjDrv = table.Rows.Cast<DataRow>();
                foreach (DataRow c in ObjDrv)
                {
                    var TheProperties = Obj_return.GetType().GetProperties();
                    foreach (var pro in TheProperties)
                    {
                        // A property with no column keeps its default, as in DataTableToList.
                        if (!table.Columns.Contains(pro.Name)) continue;
                        PropertyInfo Obj_pro = obj_Type.GetProperty(pro.Name);
                        object Obj_value = c[pro.Name];
                        var t = Nullable.GetUnderlyingType(Obj_pro.PropertyType) ?? Obj_pro.PropertyType;
                        try
                        {
                            // A Nullable property is converted to its underlying type first, so a
                            // decimal 5 bound to an int? property becomes the int 5; null or
                            // DBNull is passed through as null.
                            object safeValue = (Obj_value == null || DBNull.Value.Equals(Obj_value)) ? null : Convert.ChangeType(Obj_value, t);
                            Obj_pro.SetValue(Obj_return, safeValue, null);
                        }
                        catch (Exception ex)
                        {
                            // Records the exception in the VB Err state and clears it at once, so
                            // a value that cannot be converted is skipped and the loop moves on to
                            // the next property.
                            ProjectData.SetProjectError(ex);
                            ProjectData.ClearProjectError();
                        }
                    }
                }
                return Obj_return;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
                return null;
            }
        }

        /// <summary>
        /// Gives a compact yyyyMMdd string with no separators; DateTime.MinValue, the value of an
        /// unassigned DateTime, returns null instead.
        /// </summary>
        public static string SQLdate(DateTime dDate)
        {
            if (DateTime.Compare(dDate, DateTime.MinValue) != 0)
            {
                return dDate.ToString("yyyyMMdd");
            }
            else
            {
                return null;
            }
        }
        public static string SQLdateTime(DateTime dDate)
        {
            if (DateTime.Compare(dDate, DateTime.MinValue) != 0)
            {
                // hh is the 12-hour clock and tt the current culture's designator; the two Replace
                // calls swap the listed characters for PM and AM.
                string ret = dDate.ToString("yyyyMMdd hh:mm:ss tt");
                ret = ret.Replace("م", "PM");
                ret = ret.Replace("ص", "AM");
                return ret;
            }
            else
            {
                return null;
            }
        }

        /// <summary>
        /// Writes to Layout\FormName.xml under the startup folder, creating the Layout folder first
        /// if it does not exist.
        /// </summary>
        public static void SaveLayoutToXml(ref GridView gridview, string FormName)
        {
            if (!IO.Directory.Exists(Application.StartupPath + @"\Layout"))
                IO.Directory.CreateDirectory(Application.StartupPath + @"\Layout");
            gridview.SaveLayoutToXml(string.Format(@"{0}\Layout\{1}.xml", Application.StartupPath, FormName));
        }
        /// <summary>
        /// Does nothing when no file exists for the form name, so the view keeps its current
        /// layout.
        /// </summary>
        public static void RestoreLayoutFromXml(ref GridView gridview, string FormName)
        {
            if (IO.File.Exists(string.Format(@"{0}\Layout\{1}.xml", Application.StartupPath, FormName)))
                gridview.RestoreLayoutFromXml(string.Format(@"{0}\Layout\{1}.xml", Application.StartupPath, FormName));
        }

        /// <summary>
        /// Returns true for null or DBNull, false for Int32, Int64, Double, Decimal, Guid, DateTime
        /// and Boolean, true for a string only when it is empty, and true for any other type such
        /// as byte[] or float; types are matched on their lowercased full name.
        /// </summary>
        public static bool IsDBNullOrEmptyString(object Obj)
        {
            if (Information.IsDBNull(Obj) | Obj == null)
                return true;
            if (Obj.ToString() == "00000000-0000-0000-0000-000000000000")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.int32")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.int64")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.double")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.decimal")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.guid")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.datetime")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.boolean")
                return false;
            if (Obj.GetType().ToString().ToLower() == "system.string")
            {
                if (Obj.ToString() == "")
                    return true;
            }
            else
            {
                return true;
            }
            return false;
        }

        /// <summary>
        /// True for null, DBNull, a numeric value equal to zero, or an empty string;
        /// Versioned.IsNumeric also accepts numeric strings, so the string "0" compares equal to 0
        /// under VB rules.
        /// </summary>
        public static bool IsDBNullOrZero(object Obj)
        {
            if (Information.IsDBNull(Obj) | Obj == null)
                return true;
            if (Versioned.IsNumeric(Obj) && Operators.ConditionalCompareObjectEqual(Obj, 0, false))
                return true;
            if (Obj.GetType().ToString() == "System.String" && Operators.ConditionalCompareObjectEqual(Obj, "", false))
                return true;
            return false;
        }

        /// <summary>
        /// Builds a new T per row. A property with no matching column makes the row indexer throw;
        /// the outer catch swallows this, so that property keeps its default. Conversion works as
        /// in DataBind, and a null table returns null.
        /// </summary>
        public static List<T> DataTableToList<T>(DataTable table) where T : class, new()
        {
            try
            {
                var returnValue = new List<T>();

                foreach (DataRow c in table.AsEnumerable())
                {
                    var Item = new T();
                    var TheProperties = Item.GetType().GetProperties();
                    foreach (var pro in TheProperties)
                    {
                        try
                        {
                            PropertyInfo TargetProperty = Item.GetType().GetProperty(pro.Name);
                            object curVal = c[pro.Name];
                            var t = Nullable.GetUnderlyingType(TargetProperty.PropertyType) ?? TargetProperty.PropertyType;
                            try
                            {
                                object safeValue = (curVal == null || DBNull.Value.Equals(curVal)) ? null : Convert.ChangeType(curVal, t);
                                TargetProperty.SetValue(Item, safeValue, null);
                            }
                            catch (Exception ex)
                            {
                                ProjectData.SetProjectError(ex);
                                ProjectData.ClearProjectError();
                            }
                        }
                        catch (Exception ex)
                        {
                            ProjectData.SetProjectError(ex);
                            ProjectData.ClearProjectError();
                        }
                    }

                    returnValue.Add(Item);
                }
                return returnValue;
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
                return null;
            }
        }
        /// <summary>
        /// Maps every row through GetItem with no exception handling, so a failure in any row
        /// propagates to the caller.
        /// </summary>
        public static List<T> ConvertDataTable<T>(DataTable dt)
        {
            var data = new List<T>();

            foreach (DataRow row in dt.Rows)
            {

                T item = GetItem<T>(row);
                data.Add(item);
            }
            return data;
        }

        /// <summary>
        /// Sets each property whose name equals a column name exactly. Values are copied without
        /// conversion, so SetValue throws if the column type is not assignable to the property.
        /// Values that IsDBNullOrEmptyString rejects leave the property at its default, including
        /// empty strings and types outside its list.
        /// </summary>
        public static T GetItem<T>(DataRow dr)
        {
            Type TypeObj = typeof(T);
            T Obj = Activator.CreateInstance<T>();

            foreach (DataColumn column in dr.Table.Columns)
            {
                foreach (PropertyInfo pro in TypeObj.GetProperties())
                {
                    if ((pro.Name ?? "") == (column.ColumnName ?? "")) 
                    {
                        if ( !IsDBNullOrEmptyString(dr[column.ColumnName]))
                            pro.SetValue(Obj, dr[column.ColumnName], null);
                    }
                }
            }
            return Obj;
        }

    }
}
