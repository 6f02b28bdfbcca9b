# Stand-in, shared by pipe1.pl, pipe2.pl and pipe3.pl, the plain stand-ins for the outside
# pipeline: their settings, log, errors.log, FASTA files and repeat search.
package Pipeline;
use strict;
use warnings;
use FindBin;
use Exporter 'import';
our @EXPORT = qw(settings logline fail finish read_fasta write_fasta find_repeat);

my $dir = $FindBin::Bin;
# Recreated first thing, so the front end never reads the log of the step before.
open(my $log, '>', "$dir/logfile.log") or die "logfile.log: $!";
$log->autoflush(1);
$SIG{__DIE__} = sub { fail($_[0] =~ s/\s+\z//r) };

# The values of a settings file, read by position, one a line (CRLF line ends).
sub settings {
    my ($name) = @_;
    open(my $in, '<', "$dir/$name") or fail("Cannot read $name: $!");
    return map { s/\r?\n\z//r } <$in>;
}

sub logline { print $log "$_[0]\r\n" }

sub fail {
    my ($reason) = @_;
    if (open(my $errors, '>>', "$dir/errors.log")) { print $errors "$reason\r\n" }
    logline("Error: $reason");
    finish();
}

# The end marker closes the log, with nothing after it.
sub finish {
    print $log 'Analysis is finished';
    close $log;
    exit 0;
}

# The number of FASTA files in a folder and their sequences, as [name, bases].
sub read_fasta {
    my ($folder) = @_;
    opendir(my $dh, $folder) or fail("Cannot open the folder $folder: $!");
    my @files = sort grep { /\.(fa|fas|fasta|fna)\z/i } readdir $dh;
    my @seqs;
    for my $file (@files) {
        open(my $in, '<', "$folder/$file") or fail("Cannot read $folder/$file: $!");
        while (my $line = <$in>) {
            if ($line =~ /^>\s*(\S*)/) { push @seqs, [$1, ''] }
            elsif (@seqs) { $seqs[-1][1] .= $line =~ s/\s+//gr }
        }
    }
    return (scalar @files, @seqs);
}

sub write_fasta {
    my ($folder, @seqs) = @_;
    -d $folder or mkdir $folder or fail("Cannot make the folder $folder: $!");
    open(my $out, '>', "$folder/sequences.fas") or fail("Cannot write $folder/sequences.fas: $!");
    print $out ">$_->[0]\n$_->[1]\n" for @seqs;
    close $out;
}

# The leftmost tandem repeat of a motif of length k repeated at least $min{k} times, as
# (start, motif, count), or nothing; at one start the shortest motif wins.
sub find_repeat {
    my ($seq, %min) = @_;
    my @found;
    for my $k (sort { $a <=> $b } keys %min) {
        my $n = $min{$k};
        next if $n < 1 or $n * $k > length $seq;
        next unless $seq =~ /(([ACGT]{$k})\2{@{[$n - 1]},})/i;
        @found = ($-[0], uc $2, length($1) / $k) if !@found or $-[0] < $found[0];
    }
    return @found;
}

1;
