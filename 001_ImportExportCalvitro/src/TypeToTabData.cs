/*
 * Turns a class into a TabData description by reflection: the class gives the tab name and title,
 * and each public property becomes a ColumnInfo. Extract is the only entry point; it calls
 * GetTitle for the display name and GetColumnsForType, which passes every property through
 * GetPropertyInformation. That method unwraps nullable types, lists enum names, reads attributes
 * and sets a length limit from the data type. Attributes are matched by their simple class name,
 * so any attribute with that name counts, whatever its namespace.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;

namespace ImportExport.Calvitro;

public static class TypeToTabData
{
	/// <summary>
	/// A static method to extract a dataset type into tab data.
	/// </summary>
	public static TabData Extract(Type type)
	{
		var tabResponse = new TabData
		{
			Name = type.Name,
			DisplayName = GetTitle(type)
		};

		// There is one column per public property, including properties without a setter, in the
		// order GetProperties returns them.
		tabResponse.Columns.AddRange(GetColumnsForType(type));

		return tabResponse;
	}

	/// <summary>
	/// Gets a list of columns for a given type.
	/// </summary>
	private static List<ColumnInfo> GetColumnsForType(Type type)
	{
		var properties = type.GetProperties();

		var columns = new List<ColumnInfo>();

		foreach (var property in properties)
		{
			columns.Add(GetPropertyInformation(property));
		}

		return columns;
	}

	/// <summary>
	/// Gets the title from the class attribute.
	/// </summary>
	private static string GetTitle(Type type)
	{
		var returnValue = type.Name;

		if (!type.CustomAttributes.Any())
		{
			return returnValue;
		}

		// Without this attribute the title falls back to the class name; with it, the first
		// constructor argument is cast to string and used as the title.
		var attribute = type.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("ImportExportTitleAttribute"));

		if (attribute == null)
		{
			return returnValue;
		}

		returnValue = (string)attribute.ConstructorArguments[0].Value;

		return returnValue;
	}

	/// <summary>
	/// Gets all the required information for a property.
	/// </summary>
	private static ColumnInfo GetPropertyInformation(PropertyInfo info)
	{
		var column = new ColumnInfo
		{
			Name = info.Name,
			DisplayName = MakeNameFriendly(info.Name),
			DataType = info.PropertyType,
			Required = false
		};

		// Nullable`1 is the metadata name of Nullable<T>; for an int? property the column records
		// Int32, so the enum check and the length table below see the underlying type.
		if (info.PropertyType.Name.Equals("Nullable`1"))
		{
			column.DataType = Nullable.GetUnderlyingType(info.PropertyType);

			if (column.DataType != null)
			{
				column.IsEnum = column.DataType.IsEnum;
			}
		}
		else
		{
			column.IsEnum = info.PropertyType.IsEnum;
		}

		if (column.IsEnum)
		{
			GetEnumerationNames(column.DataType, column);
		}

		if (info.CustomAttributes.Any())
		{
			var maxLengthAttribute = info.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("MaxLengthAttribute"));
			var requiredAttribute = info.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("RequiredAttribute"));
			var nameAttribute = info.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("ImportExportColumnNameAttribute"));
			var exampleDataAttribute = info.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("ImportExportExampleDataAttribute"));
			var forceUppercaseAttribute = info.CustomAttributes.FirstOrDefault(q => q.AttributeType.Name.Equals("ForceUppercaseAttribute"));

			if (nameAttribute != null)
			{
				// An explicit column name replaces the friendly name set above.
				column.DisplayName = (string)nameAttribute.ConstructorArguments[0].Value;
			}

			if (exampleDataAttribute != null)
			{
				column.ExampleData = (string)exampleDataAttribute.ConstructorArguments[0].Value;
			}

			if (requiredAttribute != null)
			{
				column.Required = true;
			}

			if (maxLengthAttribute != null)
			{
				column.MaxLength = (int)maxLengthAttribute.ConstructorArguments[0].Value;
			}

			if (forceUppercaseAttribute != null)
			{
				column.ForceUppercase = true;
			}
		}

		// This runs after the attributes, so a MaxLength attribute only survives on string
		// columns; an int property marked MaxLength(5) still ends with 10.
		if (column.DataType != typeof(string))
		{
			column.MaxLength = GetMaxLengthFromDatatype(column.DataType);
		}

		if (!info.CanWrite)
		{
			column.ReadOnly = true;
		}

		return column;
	}

	/// <summary>
	/// Converts a type to a more presentable typography.
	/// </summary>
	private static string MakeNameFriendly(string value)
	{
		// For example, First_Name becomes First Name; casing is left unchanged.
		value = value.Replace("_", " ").Trim();

		return value;
	}

	/// <summary>
	/// Gets the possible enumeration values.
	/// </summary>
	private static void GetEnumerationNames(Type type, ColumnInfo column)
	{
		// IsSpecialName filters out the enum's hidden value__ field, leaving only the named
		// members.
		foreach (var value in type.GetTypeInfo().DeclaredFields.Where(q => q.IsSpecialName == false))
		{
			column.EnumerationValues.Add(value.Name);
		}
	}

	/// <summary>
	/// Gets the max length from the datatype.
	/// Used for all types other than string.
	/// </summary>
	private static int GetMaxLengthFromDatatype(Type type)
	{
		var returnValue = 0;

		switch (type.Name)
		{
			case "Int32":
				returnValue = 10;
				break;
			case "Int64":
				returnValue = 15;
				break;
			case "Boolean":
				returnValue = 8;
				break;
			case "Decimal":
				returnValue = 20;
				break;
			case "DateTime":
				returnValue = 8;
				break;
		}

		// Any type not listed, such as Guid or Double, gets 0.
		return returnValue;
	}
}
