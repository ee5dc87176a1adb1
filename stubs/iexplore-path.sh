# Source this to put the Internet Explorer stand-in (iexplore.sh) where Mono's Shell finds
# "C:\Program Files\Internet Explorer\iexplore.exe": a PATH folder that holds a file of that
# literal name and the tree C:/Program Files/Internet Explorer/iexplore.exe.
iexplore_bin="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)/bin"
mkdir -p "$iexplore_bin/C:/Program Files/Internet Explorer"
cp "$iexplore_bin/../iexplore.sh" "$iexplore_bin/C:\\Program Files\\Internet Explorer\\iexplore.exe"
cp "$iexplore_bin/../iexplore.sh" "$iexplore_bin/C:/Program Files/Internet Explorer/iexplore.exe"
export PATH="$iexplore_bin:$PATH"
