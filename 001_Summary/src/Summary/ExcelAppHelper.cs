/*
 * Declares an empty public class with no members beyond its default constructor.
 */
namespace Summary
{
    public class ExcelAppHelper
    {
    }
}
