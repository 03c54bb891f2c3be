/*
 * Holds compile-time string constants: a four-part version string built from private parts, a
 * converter version that shares the same minor and revision parts, a build value, and a set of
 * GUID strings, one per library.
 */
namespace vdVersionInfo
{
	static class Constants
	{
		/*
		 * Version Information of VectorDraw.Dll assemby
		 */
		private const string
			Major = "6",
			Minor = "6024",
			RevisionMajor = "1",
			RevisionBuild = "0";

		/// <summary>
		/// These concatenations of const strings are resolved at compile time, so Standard is
		/// 6.6024.1.0 and Converter is 3.6024.1.0, and changing Minor changes all three values,
		/// including build.
		/// </summary>
		internal const string
			Standard = Major + "." + Minor + "." + RevisionMajor + "." + RevisionBuild,
			Converter = "3" + "." + Minor + "." + RevisionMajor + "." + RevisionBuild,
            build = Minor;
		/*
		 * Un Standard asemblies GUID
		 */
		internal const string 
			GUID_VECTRODRAW_ACTIONS_LIB = "963BC29C-6F91-433a-88ED-59F08D1C7141",
			GUID_VECTRODRAW_GEOMETRY_LIB = "97F70494-3355-4d25-8A9B-26E5CD846E50",
			GUID_VECTRODRAW_RENDER_LIB = "977F5B5D-8198-4f41-B2CB-25B742DF61ED",
			GUID_VECTRODRAW_SERIALIZE_LIB = "729F1920-2308-4618-BB59-AA1B14342BE3",
			GUID_VECTRODRAW_PROFESSIONAL_LIB = "CFF8A530-61BE-4416-8EB3-047160921536",
			GUID_VECTRODRAW_VDRAWPRO5_LIB = "A30F13D7-6CF3-4a55-B871-C5450A3EB5AE",
			GUID_VECTRODRAW_VDPROCONTROL_LIB = "9999A075-5AF6-4E1C-8942-FBF0FFFEC282",
			GUID_VECTRODRAW_VDCOMMANDLINE_LIB = "bc0af5af-4600-4e90-910c-adda88e55613",
            GUID_VECTRODRAW_VDSCROLLABLE_LIB = "146d8567-ab40-4a82-8fbb-ac2e92448ff5",
            GUID_VECTRODRAW_VDROPERTYGRID_LIB = "3aeb0489-57c7-44ca-8728-1b0e590a7cad",
            GUID_VECTRODRAW_VDRAY_LIB = "88f8ac51-c77d-43f0-a815-df89f35962fb";
    }
}
