/*
 * Returns a new array of the same element type and the requested length, copying as many leading
 * elements as fit, and leaves the input unchanged.
 */
using System;

namespace ConnectorDALNOLIN
{
    public class ArrayObjects
    {
        public static System.Array ResizeArray(System.Array oldArray, int newSize)
        {
            int oldSize = oldArray.Length;

            System.Array newArray = System.Array.CreateInstance(oldArray.GetType().GetElementType(), newSize);

            // For example, resizing from 5 to 3 copies 3 elements, while growing keeps the extra
            // slots at their default values.
            int copySize = System.Math.Min(oldSize, newSize);
            if (copySize > 0)
                System.Array.Copy(oldArray, newArray, copySize);
            return newArray;

        }
    }
}
