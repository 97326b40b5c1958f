/*
 * Lazily yields the full paths of files in a directory that match a wildcard filter, then, when
 * subfolders are included, walks each subdirectory by building a nested walker with the same
 * filter and setting. The directory must exist at construction, but listings are read only when
 * enumeration starts, and every new enumeration reads the disk again.
 */
using System;
using System.Collections.Generic;
using System.IO;

public class FileSystemWalker : IEnumerable<string>
{
    private string _path;
    private string _filter = "*.*";
    private Boolean _includeSubFoders = true;

    public FileSystemWalker(string path)
    {
        // The check runs only here, so a directory deleted after construction fails later, during
        // enumeration.
        if (!Directory.Exists(path))
        {
            throw new DirectoryNotFoundException();
        }

        _path = path;
    }
    public FileSystemWalker(string path, string filter)
        : this(path)
    {
        // An empty filter falls back to "*.*"; null is stored as it is.
        if (filter == "")
        {
            filter = "*.*";
        }
        _filter = filter;
    }
    public FileSystemWalker(string path, string filter, Boolean includeSubFolders)
        : this(path, filter)
    {
        _includeSubFoders = includeSubFolders;
    }

    public IEnumerator<string> GetEnumerator()
    {
        // This folder's files are yielded before any subfolder's, so the order is depth-first with
        // parents first.
        string[] files = Directory.GetFiles(_path, _filter);

        foreach (string file in files)
        {
            yield return file;
        }

        if (_includeSubFoders == true)
        {

            string[] subPath = Directory.GetDirectories(_path);
            foreach (string path in subPath)
            {
                // Each nested walker checks existence again in its constructor, so a subfolder
                // removed after listing throws DirectoryNotFoundException partway through
                // enumeration.
                foreach (string file in new FileSystemWalker(path, _filter, _includeSubFoders))
                {
                    yield return file;
                }
            }
        }
    }

    System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
    {
        return this.GetEnumerator();
    }

    public bool IncludeSubFoders
    {
        get { return _includeSubFoders; }
    }
    public string Filter
    {
        get { return _filter; }
    }
    public string Path
    {
        get { return _path; }
    }
}
