namespace Summary {
    /// <summary>
    /// Members take default values in declaration order, from folderName as 0 to second as 10.
    /// </summary>
    public enum NameDefineType {
        folderName, sheetName, fileNameNoExt, fileExt, orderNum, year, month, day, hour, min, second
    }
}
